Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Term flag: 1 is 前期, 2 is 後期 and 3 is year-end. It stays 0 until a term radio is read in
    ''' Btn_Setting_Click, and KojinSettingYomiKaki turns it into the term line of the settings
    ''' file.
    ''' </summary>
    Private ZenkiKouki As Integer

#Region "ラベルダブルクリック時位置修正"
#Region "Label_DoubleClick"
    ''' <summary>
    ''' All grade-type labels on row 13 share this handler. Each row from 13 to 40 has its own pair
    ''' of handlers, one for these labels and one for the Kou and Toku labels. A new label is
    ''' handled only if its DoubleClick is added to the matching Handles list.
    ''' </summary>
    Private Sub lbl13_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl13Kate_1.DoubleClick, Lbl13Kate_2.DoubleClick, Lbl13Kate_3.DoubleClick, Lbl13Kate_4.DoubleClick, _
      Lbl13Koku_1.DoubleClick, Lbl13Koku_2.DoubleClick, Lbl13Koku_3.DoubleClick, Lbl13Koku_4.DoubleClick, Lbl13Koku_5.DoubleClick, _
      Lbl13Rika_1.DoubleClick, Lbl13Rika_2.DoubleClick, Lbl13Rika_3.DoubleClick, Lbl13Rika_4.DoubleClick, _
      Lbl13San_1.DoubleClick, Lbl13San_2.DoubleClick, Lbl13San_3.DoubleClick, Lbl13San_4.DoubleClick, _
      Lbl13Sei_1.DoubleClick, Lbl13Sei_2.DoubleClick, Lbl13Sei_3.DoubleClick, _
      Lbl13On_1.DoubleClick, Lbl13On_2.DoubleClick, Lbl13On_3.DoubleClick, Lbl13On_4.DoubleClick, _
      Lbl13Sya_1.DoubleClick, Lbl13Sya_2.DoubleClick, Lbl13Sya_3.DoubleClick, Lbl13Sya_4.DoubleClick, _
      Lbl13Tai_1.DoubleClick, Lbl13Tai_2.DoubleClick, Lbl13Tai_3.DoubleClick, Lbl13Tai_4.DoubleClick, _
      Lbl13Zu_1.DoubleClick, Lbl13Zu_2.DoubleClick, Lbl13Zu_3.DoubleClick, Lbl13Zu_4.DoubleClick
        ' The clicked label is passed as sender, so one routine serves every label in the list.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' The Kou labels (1 to 10) and Toku labels (1 to 4) go to Sei_maru, not Sei_ABC. A label must
    ''' be listed under the handler for its own kind.
    ''' </summary>
    Private Sub lbl13maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl13Kou_1.DoubleClick, Lbl13Kou_2.DoubleClick, Lbl13Kou_3.DoubleClick, Lbl13Kou_4.DoubleClick, Lbl13Kou_5.DoubleClick, _
       Lbl13Kou_6.DoubleClick, Lbl13Kou_7.DoubleClick, Lbl13Kou_8.DoubleClick, Lbl13Kou_9.DoubleClick, Lbl13Kou_10.DoubleClick, _
       Lbl13Toku_1.DoubleClick, Lbl13Toku_2.DoubleClick, Lbl13Toku_3.DoubleClick, Lbl13Toku_4.DoubleClick
        ' sender is the Kou or Toku label that was double-clicked, passed on unchanged, so one
        ' Sei_maru call serves all 14 labels of this row.
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Same split as row 13. These labels go to Sei_ABC, and the Kou and Toku labels on this row go
    ''' to Sei_maru.
    ''' </summary>
    Private Sub lbl14_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
     Lbl14Kate_1.DoubleClick, Lbl14Kate_2.DoubleClick, Lbl14Kate_3.DoubleClick, Lbl14Kate_4.DoubleClick, _
     Lbl14Koku_1.DoubleClick, Lbl14Koku_2.DoubleClick, Lbl14Koku_3.DoubleClick, Lbl14Koku_4.DoubleClick, Lbl14Koku_5.DoubleClick, _
     Lbl14Rika_1.DoubleClick, Lbl14Rika_2.DoubleClick, Lbl14Rika_3.DoubleClick, Lbl14Rika_4.DoubleClick, _
     Lbl14San_1.DoubleClick, Lbl14San_2.DoubleClick, Lbl14San_3.DoubleClick, Lbl14San_4.DoubleClick, _
     Lbl14Sei_1.DoubleClick, Lbl14Sei_2.DoubleClick, Lbl14Sei_3.DoubleClick, _
     Lbl14On_1.DoubleClick, Lbl14On_2.DoubleClick, Lbl14On_3.DoubleClick, Lbl14On_4.DoubleClick, _
     Lbl14Sya_1.DoubleClick, Lbl14Sya_2.DoubleClick, Lbl14Sya_3.DoubleClick, Lbl14Sya_4.DoubleClick, _
     Lbl14Tai_1.DoubleClick, Lbl14Tai_2.DoubleClick, Lbl14Tai_3.DoubleClick, Lbl14Tai_4.DoubleClick, _
     Lbl14Zu_1.DoubleClick, Lbl14Zu_2.DoubleClick, Lbl14Zu_3.DoubleClick, Lbl14Zu_4.DoubleClick
        ' The handler never reads the row number in its own name. The only thing that changes the
        ' result is whether a label sits in this list or in the maru list, not which row's list
        ' holds it.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Kou and Toku labels of row 14.
    ''' </summary>
    Private Sub lbl14maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl14Kou_1.DoubleClick, Lbl14Kou_2.DoubleClick, Lbl14Kou_3.DoubleClick, Lbl14Kou_4.DoubleClick, Lbl14Kou_5.DoubleClick, _
       Lbl14Kou_6.DoubleClick, Lbl14Kou_7.DoubleClick, Lbl14Kou_8.DoubleClick, Lbl14Kou_9.DoubleClick, Lbl14Kou_10.DoubleClick, _
       Lbl14Toku_1.DoubleClick, Lbl14Toku_2.DoubleClick, Lbl14Toku_3.DoubleClick, Lbl14Toku_4.DoubleClick
        ' As in row 13, sender is the clicked Kou or Toku label itself, and e is not passed on.
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 15 grade-type labels. Each such list holds 36 labels: four Kate, five Koku, four Rika,
    ''' four San, three Sei, four On, four Sya, four Tai and four Zu.
    ''' </summary>
    Private Sub lbl15_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl15Kate_1.DoubleClick, Lbl15Kate_2.DoubleClick, Lbl15Kate_3.DoubleClick, Lbl15Kate_4.DoubleClick, _
      Lbl15Koku_1.DoubleClick, Lbl15Koku_2.DoubleClick, Lbl15Koku_3.DoubleClick, Lbl15Koku_4.DoubleClick, Lbl15Koku_5.DoubleClick, _
      Lbl15Rika_1.DoubleClick, Lbl15Rika_2.DoubleClick, Lbl15Rika_3.DoubleClick, Lbl15Rika_4.DoubleClick, _
      Lbl15San_1.DoubleClick, Lbl15San_2.DoubleClick, Lbl15San_3.DoubleClick, Lbl15San_4.DoubleClick, _
      Lbl15Sei_1.DoubleClick, Lbl15Sei_2.DoubleClick, Lbl15Sei_3.DoubleClick, _
      Lbl15On_1.DoubleClick, Lbl15On_2.DoubleClick, Lbl15On_3.DoubleClick, Lbl15On_4.DoubleClick, _
      Lbl15Sya_1.DoubleClick, Lbl15Sya_2.DoubleClick, Lbl15Sya_3.DoubleClick, Lbl15Sya_4.DoubleClick, _
      Lbl15Tai_1.DoubleClick, Lbl15Tai_2.DoubleClick, Lbl15Tai_3.DoubleClick, Lbl15Tai_4.DoubleClick, _
      Lbl15Zu_1.DoubleClick, Lbl15Zu_2.DoubleClick, Lbl15Zu_3.DoubleClick, Lbl15Zu_4.DoubleClick
        ' sender arrives typed as Object, the way the event delivers it, and goes to Sei_ABC with
        ' no cast or type check here.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 15 Kou and Toku labels, 14 in all: ten Kou and four Toku.
    ''' </summary>
    Private Sub lbl15maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl15Kou_1.DoubleClick, Lbl15Kou_2.DoubleClick, Lbl15Kou_3.DoubleClick, Lbl15Kou_4.DoubleClick, Lbl15Kou_5.DoubleClick, _
       Lbl15Kou_6.DoubleClick, Lbl15Kou_7.DoubleClick, Lbl15Kou_8.DoubleClick, Lbl15Kou_9.DoubleClick, Lbl15Kou_10.DoubleClick, _
       Lbl15Toku_1.DoubleClick, Lbl15Toku_2.DoubleClick, Lbl15Toku_3.DoubleClick, Lbl15Toku_4.DoubleClick
        ' Only sender is forwarded. The EventArgs value is dropped.
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 16. The label names follow the pattern Lbl, row, kind, underscore, index, which is the
    ''' same pattern Button2_Click builds as strings. Renaming a label therefore breaks both this
    ''' list and that lookup.
    ''' </summary>
    Private Sub lbl16_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl16Kate_1.DoubleClick, Lbl16Kate_2.DoubleClick, Lbl16Kate_3.DoubleClick, Lbl16Kate_4.DoubleClick, _
      Lbl16Koku_1.DoubleClick, Lbl16Koku_2.DoubleClick, Lbl16Koku_3.DoubleClick, Lbl16Koku_4.DoubleClick, Lbl16Koku_5.DoubleClick, _
      Lbl16Rika_1.DoubleClick, Lbl16Rika_2.DoubleClick, Lbl16Rika_3.DoubleClick, Lbl16Rika_4.DoubleClick, _
      Lbl16San_1.DoubleClick, Lbl16San_2.DoubleClick, Lbl16San_3.DoubleClick, Lbl16San_4.DoubleClick, _
      Lbl16Sei_1.DoubleClick, Lbl16Sei_2.DoubleClick, Lbl16Sei_3.DoubleClick, _
      Lbl16On_1.DoubleClick, Lbl16On_2.DoubleClick, Lbl16On_3.DoubleClick, Lbl16On_4.DoubleClick, _
      Lbl16Sya_1.DoubleClick, Lbl16Sya_2.DoubleClick, Lbl16Sya_3.DoubleClick, Lbl16Sya_4.DoubleClick, _
      Lbl16Tai_1.DoubleClick, Lbl16Tai_2.DoubleClick, Lbl16Tai_3.DoubleClick, Lbl16Tai_4.DoubleClick, _
      Lbl16Zu_1.DoubleClick, Lbl16Zu_2.DoubleClick, Lbl16Zu_3.DoubleClick, Lbl16Zu_4.DoubleClick
        ' A label listed here and also in a maru list would run both Sei_ABC and Sei_maru on each
        ' double-click.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 16 Kou and Toku labels. Button2_Click resets these to "-", not "B".
    ''' </summary>
    Private Sub lbl16maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl16Kou_1.DoubleClick, Lbl16Kou_2.DoubleClick, Lbl16Kou_3.DoubleClick, Lbl16Kou_4.DoubleClick, Lbl16Kou_5.DoubleClick, _
       Lbl16Kou_6.DoubleClick, Lbl16Kou_7.DoubleClick, Lbl16Kou_8.DoubleClick, Lbl16Kou_9.DoubleClick, Lbl16Kou_10.DoubleClick, _
       Lbl16Toku_1.DoubleClick, Lbl16Toku_2.DoubleClick, Lbl16Toku_3.DoubleClick, Lbl16Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 17. Handles binds at compile time to the form's label fields. A label deleted in the
    ''' designer stops this list from compiling until its name is removed here as well.
    ''' </summary>
    Private Sub lbl17_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
     Lbl17Kate_1.DoubleClick, Lbl17Kate_2.DoubleClick, Lbl17Kate_3.DoubleClick, Lbl17Kate_4.DoubleClick, _
     Lbl17Koku_1.DoubleClick, Lbl17Koku_2.DoubleClick, Lbl17Koku_3.DoubleClick, Lbl17Koku_4.DoubleClick, Lbl17Koku_5.DoubleClick, _
     Lbl17Rika_1.DoubleClick, Lbl17Rika_2.DoubleClick, Lbl17Rika_3.DoubleClick, Lbl17Rika_4.DoubleClick, _
     Lbl17San_1.DoubleClick, Lbl17San_2.DoubleClick, Lbl17San_3.DoubleClick, Lbl17San_4.DoubleClick, _
     Lbl17Sei_1.DoubleClick, Lbl17Sei_2.DoubleClick, Lbl17Sei_3.DoubleClick, _
     Lbl17On_1.DoubleClick, Lbl17On_2.DoubleClick, Lbl17On_3.DoubleClick, Lbl17On_4.DoubleClick, _
     Lbl17Sya_1.DoubleClick, Lbl17Sya_2.DoubleClick, Lbl17Sya_3.DoubleClick, Lbl17Sya_4.DoubleClick, _
     Lbl17Tai_1.DoubleClick, Lbl17Tai_2.DoubleClick, Lbl17Tai_3.DoubleClick, Lbl17Tai_4.DoubleClick, _
     Lbl17Zu_1.DoubleClick, Lbl17Zu_2.DoubleClick, Lbl17Zu_3.DoubleClick, Lbl17Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 17 Kou and Toku labels. Ten Kou plus four Toku give the 14 entries every maru list has.
    ''' </summary>
    Private Sub lbl17maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl17Kou_1.DoubleClick, Lbl17Kou_2.DoubleClick, Lbl17Kou_3.DoubleClick, Lbl17Kou_4.DoubleClick, Lbl17Kou_5.DoubleClick, _
       Lbl17Kou_6.DoubleClick, Lbl17Kou_7.DoubleClick, Lbl17Kou_8.DoubleClick, Lbl17Kou_9.DoubleClick, Lbl17Kou_10.DoubleClick, _
       Lbl17Toku_1.DoubleClick, Lbl17Toku_2.DoubleClick, Lbl17Toku_3.DoubleClick, Lbl17Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 18. The Kate labels are routed here like the subject labels, but Button2_Click has no
    ''' case that resets them.
    ''' </summary>
    Private Sub lbl18_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl18Kate_1.DoubleClick, Lbl18Kate_2.DoubleClick, Lbl18Kate_3.DoubleClick, Lbl18Kate_4.DoubleClick, _
      Lbl18Koku_1.DoubleClick, Lbl18Koku_2.DoubleClick, Lbl18Koku_3.DoubleClick, Lbl18Koku_4.DoubleClick, Lbl18Koku_5.DoubleClick, _
      Lbl18Rika_1.DoubleClick, Lbl18Rika_2.DoubleClick, Lbl18Rika_3.DoubleClick, Lbl18Rika_4.DoubleClick, _
      Lbl18San_1.DoubleClick, Lbl18San_2.DoubleClick, Lbl18San_3.DoubleClick, Lbl18San_4.DoubleClick, _
      Lbl18Sei_1.DoubleClick, Lbl18Sei_2.DoubleClick, Lbl18Sei_3.DoubleClick, _
      Lbl18On_1.DoubleClick, Lbl18On_2.DoubleClick, Lbl18On_3.DoubleClick, Lbl18On_4.DoubleClick, _
      Lbl18Sya_1.DoubleClick, Lbl18Sya_2.DoubleClick, Lbl18Sya_3.DoubleClick, Lbl18Sya_4.DoubleClick, _
      Lbl18Tai_1.DoubleClick, Lbl18Tai_2.DoubleClick, Lbl18Tai_3.DoubleClick, Lbl18Tai_4.DoubleClick, _
      Lbl18Zu_1.DoubleClick, Lbl18Zu_2.DoubleClick, Lbl18Zu_3.DoubleClick, Lbl18Zu_4.DoubleClick
        ' With 36 labels here and 14 in the maru list, each row wires 50 labels. Rows 13 to 40
        ' give 28 × 50 = 1400 labels in this file.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 18 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl18maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl18Kou_1.DoubleClick, Lbl18Kou_2.DoubleClick, Lbl18Kou_3.DoubleClick, Lbl18Kou_4.DoubleClick, Lbl18Kou_5.DoubleClick, _
       Lbl18Kou_6.DoubleClick, Lbl18Kou_7.DoubleClick, Lbl18Kou_8.DoubleClick, Lbl18Kou_9.DoubleClick, Lbl18Kou_10.DoubleClick, _
       Lbl18Toku_1.DoubleClick, Lbl18Toku_2.DoubleClick, Lbl18Toku_3.DoubleClick, Lbl18Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 19. Button2_Click loops over the same index ranges when it resets the subject labels.
    ''' The list lengths here and those loop bounds describe the same set of labels and have to
    ''' agree.
    ''' </summary>
    Private Sub lbl19_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl19Kate_1.DoubleClick, Lbl19Kate_2.DoubleClick, Lbl19Kate_3.DoubleClick, Lbl19Kate_4.DoubleClick, _
      Lbl19Koku_1.DoubleClick, Lbl19Koku_2.DoubleClick, Lbl19Koku_3.DoubleClick, Lbl19Koku_4.DoubleClick, Lbl19Koku_5.DoubleClick, _
      Lbl19Rika_1.DoubleClick, Lbl19Rika_2.DoubleClick, Lbl19Rika_3.DoubleClick, Lbl19Rika_4.DoubleClick, _
      Lbl19San_1.DoubleClick, Lbl19San_2.DoubleClick, Lbl19San_3.DoubleClick, Lbl19San_4.DoubleClick, _
      Lbl19Sei_1.DoubleClick, Lbl19Sei_2.DoubleClick, Lbl19Sei_3.DoubleClick, _
      Lbl19On_1.DoubleClick, Lbl19On_2.DoubleClick, Lbl19On_3.DoubleClick, Lbl19On_4.DoubleClick, _
      Lbl19Sya_1.DoubleClick, Lbl19Sya_2.DoubleClick, Lbl19Sya_3.DoubleClick, Lbl19Sya_4.DoubleClick, _
      Lbl19Tai_1.DoubleClick, Lbl19Tai_2.DoubleClick, Lbl19Tai_3.DoubleClick, Lbl19Tai_4.DoubleClick, _
      Lbl19Zu_1.DoubleClick, Lbl19Zu_2.DoubleClick, Lbl19Zu_3.DoubleClick, Lbl19Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 19 Kou and Toku labels, kept apart from the subject labels so they reach Sei_maru.
    ''' </summary>
    Private Sub lbl19maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl19Kou_1.DoubleClick, Lbl19Kou_2.DoubleClick, Lbl19Kou_3.DoubleClick, Lbl19Kou_4.DoubleClick, Lbl19Kou_5.DoubleClick, _
       Lbl19Kou_6.DoubleClick, Lbl19Kou_7.DoubleClick, Lbl19Kou_8.DoubleClick, Lbl19Kou_9.DoubleClick, Lbl19Kou_10.DoubleClick, _
       Lbl19Toku_1.DoubleClick, Lbl19Toku_2.DoubleClick, Lbl19Toku_3.DoubleClick, Lbl19Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 20 grade-type labels, the same 36 entries as every other row.
    ''' </summary>
    Private Sub lbl20_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl20Kate_1.DoubleClick, Lbl20Kate_2.DoubleClick, Lbl20Kate_3.DoubleClick, Lbl20Kate_4.DoubleClick, _
      Lbl20Koku_1.DoubleClick, Lbl20Koku_2.DoubleClick, Lbl20Koku_3.DoubleClick, Lbl20Koku_4.DoubleClick, Lbl20Koku_5.DoubleClick, _
      Lbl20Rika_1.DoubleClick, Lbl20Rika_2.DoubleClick, Lbl20Rika_3.DoubleClick, Lbl20Rika_4.DoubleClick, _
      Lbl20San_1.DoubleClick, Lbl20San_2.DoubleClick, Lbl20San_3.DoubleClick, Lbl20San_4.DoubleClick, _
      Lbl20Sei_1.DoubleClick, Lbl20Sei_2.DoubleClick, Lbl20Sei_3.DoubleClick, _
      Lbl20On_1.DoubleClick, Lbl20On_2.DoubleClick, Lbl20On_3.DoubleClick, Lbl20On_4.DoubleClick, _
      Lbl20Sya_1.DoubleClick, Lbl20Sya_2.DoubleClick, Lbl20Sya_3.DoubleClick, Lbl20Sya_4.DoubleClick, _
      Lbl20Tai_1.DoubleClick, Lbl20Tai_2.DoubleClick, Lbl20Tai_3.DoubleClick, Lbl20Tai_4.DoubleClick, _
      Lbl20Zu_1.DoubleClick, Lbl20Zu_2.DoubleClick, Lbl20Zu_3.DoubleClick, Lbl20Zu_4.DoubleClick
        ' The routine acts on whichever label raised the event, so no row or subject index is
        ' passed.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 20 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl20maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl20Kou_1.DoubleClick, Lbl20Kou_2.DoubleClick, Lbl20Kou_3.DoubleClick, Lbl20Kou_4.DoubleClick, Lbl20Kou_5.DoubleClick, _
       Lbl20Kou_6.DoubleClick, Lbl20Kou_7.DoubleClick, Lbl20Kou_8.DoubleClick, Lbl20Kou_9.DoubleClick, Lbl20Kou_10.DoubleClick, _
       Lbl20Toku_1.DoubleClick, Lbl20Toku_2.DoubleClick, Lbl20Toku_3.DoubleClick, Lbl20Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 21. The order of names inside a Handles list has no effect; only membership counts.
    ''' </summary>
    Private Sub lbl21_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl21Kate_1.DoubleClick, Lbl21Kate_2.DoubleClick, Lbl21Kate_3.DoubleClick, Lbl21Kate_4.DoubleClick, _
      Lbl21Koku_1.DoubleClick, Lbl21Koku_2.DoubleClick, Lbl21Koku_3.DoubleClick, Lbl21Koku_4.DoubleClick, Lbl21Koku_5.DoubleClick, _
      Lbl21Rika_1.DoubleClick, Lbl21Rika_2.DoubleClick, Lbl21Rika_3.DoubleClick, Lbl21Rika_4.DoubleClick, _
      Lbl21San_1.DoubleClick, Lbl21San_2.DoubleClick, Lbl21San_3.DoubleClick, Lbl21San_4.DoubleClick, _
      Lbl21Sei_1.DoubleClick, Lbl21Sei_2.DoubleClick, Lbl21Sei_3.DoubleClick, _
      Lbl21On_1.DoubleClick, Lbl21On_2.DoubleClick, Lbl21On_3.DoubleClick, Lbl21On_4.DoubleClick, _
      Lbl21Sya_1.DoubleClick, Lbl21Sya_2.DoubleClick, Lbl21Sya_3.DoubleClick, Lbl21Sya_4.DoubleClick, _
      Lbl21Tai_1.DoubleClick, Lbl21Tai_2.DoubleClick, Lbl21Tai_3.DoubleClick, Lbl21Tai_4.DoubleClick, _
      Lbl21Zu_1.DoubleClick, Lbl21Zu_2.DoubleClick, Lbl21Zu_3.DoubleClick, Lbl21Zu_4.DoubleClick
        ' Same forwarding as the other rows: the clicked label goes straight to Sei_ABC.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 21 Kou and Toku labels. The Kou index runs 1 to 10 here, matching Button2_Click's loop
    ''' of p from 1 to 10.
    ''' </summary>
    Private Sub lbl21maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl21Kou_1.DoubleClick, Lbl21Kou_2.DoubleClick, Lbl21Kou_3.DoubleClick, Lbl21Kou_4.DoubleClick, Lbl21Kou_5.DoubleClick, _
       Lbl21Kou_6.DoubleClick, Lbl21Kou_7.DoubleClick, Lbl21Kou_8.DoubleClick, Lbl21Kou_9.DoubleClick, Lbl21Kou_10.DoubleClick, _
       Lbl21Toku_1.DoubleClick, Lbl21Toku_2.DoubleClick, Lbl21Toku_3.DoubleClick, Lbl21Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 22. A label appears in exactly one list, and that list decides whether it goes to
    ''' Sei_ABC or Sei_maru.
    ''' </summary>
    Private Sub lbl22_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl22Kate_1.DoubleClick, Lbl22Kate_2.DoubleClick, Lbl22Kate_3.DoubleClick, Lbl22Kate_4.DoubleClick, _
      Lbl22Koku_1.DoubleClick, Lbl22Koku_2.DoubleClick, Lbl22Koku_3.DoubleClick, Lbl22Koku_4.DoubleClick, Lbl22Koku_5.DoubleClick, _
      Lbl22Rika_1.DoubleClick, Lbl22Rika_2.DoubleClick, Lbl22Rika_3.DoubleClick, Lbl22Rika_4.DoubleClick, _
      Lbl22San_1.DoubleClick, Lbl22San_2.DoubleClick, Lbl22San_3.DoubleClick, Lbl22San_4.DoubleClick, _
      Lbl22Sei_1.DoubleClick, Lbl22Sei_2.DoubleClick, Lbl22Sei_3.DoubleClick, _
      Lbl22On_1.DoubleClick, Lbl22On_2.DoubleClick, Lbl22On_3.DoubleClick, Lbl22On_4.DoubleClick, _
      Lbl22Sya_1.DoubleClick, Lbl22Sya_2.DoubleClick, Lbl22Sya_3.DoubleClick, Lbl22Sya_4.DoubleClick, _
      Lbl22Tai_1.DoubleClick, Lbl22Tai_2.DoubleClick, Lbl22Tai_3.DoubleClick, Lbl22Tai_4.DoubleClick, _
      Lbl22Zu_1.DoubleClick, Lbl22Zu_2.DoubleClick, Lbl22Zu_3.DoubleClick, Lbl22Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 22 Kou and Toku labels. The Toku index runs 1 to 4, matching the o loop in
    ''' Button2_Click.
    ''' </summary>
    Private Sub lbl22maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl22Kou_1.DoubleClick, Lbl22Kou_2.DoubleClick, Lbl22Kou_3.DoubleClick, Lbl22Kou_4.DoubleClick, Lbl22Kou_5.DoubleClick, _
       Lbl22Kou_6.DoubleClick, Lbl22Kou_7.DoubleClick, Lbl22Kou_8.DoubleClick, Lbl22Kou_9.DoubleClick, Lbl22Kou_10.DoubleClick, _
       Lbl22Toku_1.DoubleClick, Lbl22Toku_2.DoubleClick, Lbl22Toku_3.DoubleClick, Lbl22Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 23 grade-type labels.
    ''' </summary>
    Private Sub lbl23_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl23Kate_1.DoubleClick, Lbl23Kate_2.DoubleClick, Lbl23Kate_3.DoubleClick, Lbl23Kate_4.DoubleClick, _
      Lbl23Koku_1.DoubleClick, Lbl23Koku_2.DoubleClick, Lbl23Koku_3.DoubleClick, Lbl23Koku_4.DoubleClick, Lbl23Koku_5.DoubleClick, _
      Lbl23Rika_1.DoubleClick, Lbl23Rika_2.DoubleClick, Lbl23Rika_3.DoubleClick, Lbl23Rika_4.DoubleClick, _
      Lbl23San_1.DoubleClick, Lbl23San_2.DoubleClick, Lbl23San_3.DoubleClick, Lbl23San_4.DoubleClick, _
      Lbl23Sei_1.DoubleClick, Lbl23Sei_2.DoubleClick, Lbl23Sei_3.DoubleClick, _
      Lbl23On_1.DoubleClick, Lbl23On_2.DoubleClick, Lbl23On_3.DoubleClick, Lbl23On_4.DoubleClick, _
      Lbl23Sya_1.DoubleClick, Lbl23Sya_2.DoubleClick, Lbl23Sya_3.DoubleClick, Lbl23Sya_4.DoubleClick, _
      Lbl23Tai_1.DoubleClick, Lbl23Tai_2.DoubleClick, Lbl23Tai_3.DoubleClick, Lbl23Tai_4.DoubleClick, _
      Lbl23Zu_1.DoubleClick, Lbl23Zu_2.DoubleClick, Lbl23Zu_3.DoubleClick, Lbl23Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 23 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl23maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl23Kou_1.DoubleClick, Lbl23Kou_2.DoubleClick, Lbl23Kou_3.DoubleClick, Lbl23Kou_4.DoubleClick, Lbl23Kou_5.DoubleClick, _
       Lbl23Kou_6.DoubleClick, Lbl23Kou_7.DoubleClick, Lbl23Kou_8.DoubleClick, Lbl23Kou_9.DoubleClick, Lbl23Kou_10.DoubleClick, _
       Lbl23Toku_1.DoubleClick, Lbl23Toku_2.DoubleClick, Lbl23Toku_3.DoubleClick, Lbl23Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 24. If a label's DoubleClick is missing from this list, double-clicking that label does
    ''' nothing, and no error is raised.
    ''' </summary>
    Private Sub lbl24_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
     Lbl24Kate_1.DoubleClick, Lbl24Kate_2.DoubleClick, Lbl24Kate_3.DoubleClick, Lbl24Kate_4.DoubleClick, _
     Lbl24Koku_1.DoubleClick, Lbl24Koku_2.DoubleClick, Lbl24Koku_3.DoubleClick, Lbl24Koku_4.DoubleClick, Lbl24Koku_5.DoubleClick, _
     Lbl24Rika_1.DoubleClick, Lbl24Rika_2.DoubleClick, Lbl24Rika_3.DoubleClick, Lbl24Rika_4.DoubleClick, _
     Lbl24San_1.DoubleClick, Lbl24San_2.DoubleClick, Lbl24San_3.DoubleClick, Lbl24San_4.DoubleClick, _
     Lbl24Sei_1.DoubleClick, Lbl24Sei_2.DoubleClick, Lbl24Sei_3.DoubleClick, _
     Lbl24On_1.DoubleClick, Lbl24On_2.DoubleClick, Lbl24On_3.DoubleClick, Lbl24On_4.DoubleClick, _
     Lbl24Sya_1.DoubleClick, Lbl24Sya_2.DoubleClick, Lbl24Sya_3.DoubleClick, Lbl24Sya_4.DoubleClick, _
     Lbl24Tai_1.DoubleClick, Lbl24Tai_2.DoubleClick, Lbl24Tai_3.DoubleClick, Lbl24Tai_4.DoubleClick, _
     Lbl24Zu_1.DoubleClick, Lbl24Zu_2.DoubleClick, Lbl24Zu_3.DoubleClick, Lbl24Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 24 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl24maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl24Kou_1.DoubleClick, Lbl24Kou_2.DoubleClick, Lbl24Kou_3.DoubleClick, Lbl24Kou_4.DoubleClick, Lbl24Kou_5.DoubleClick, _
       Lbl24Kou_6.DoubleClick, Lbl24Kou_7.DoubleClick, Lbl24Kou_8.DoubleClick, Lbl24Kou_9.DoubleClick, Lbl24Kou_10.DoubleClick, _
       Lbl24Toku_1.DoubleClick, Lbl24Toku_2.DoubleClick, Lbl24Toku_3.DoubleClick, Lbl24Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 25. Koku is the only subject with a fifth label, Lbl25Koku_5, in line with the five-step
    ''' Koku loop in Button2_Click.
    ''' </summary>
    Private Sub lbl25_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl25Kate_1.DoubleClick, Lbl25Kate_2.DoubleClick, Lbl25Kate_3.DoubleClick, Lbl25Kate_4.DoubleClick, _
      Lbl25Koku_1.DoubleClick, Lbl25Koku_2.DoubleClick, Lbl25Koku_3.DoubleClick, Lbl25Koku_4.DoubleClick, Lbl25Koku_5.DoubleClick, _
      Lbl25Rika_1.DoubleClick, Lbl25Rika_2.DoubleClick, Lbl25Rika_3.DoubleClick, Lbl25Rika_4.DoubleClick, _
      Lbl25San_1.DoubleClick, Lbl25San_2.DoubleClick, Lbl25San_3.DoubleClick, Lbl25San_4.DoubleClick, _
      Lbl25Sei_1.DoubleClick, Lbl25Sei_2.DoubleClick, Lbl25Sei_3.DoubleClick, _
      Lbl25On_1.DoubleClick, Lbl25On_2.DoubleClick, Lbl25On_3.DoubleClick, Lbl25On_4.DoubleClick, _
      Lbl25Sya_1.DoubleClick, Lbl25Sya_2.DoubleClick, Lbl25Sya_3.DoubleClick, Lbl25Sya_4.DoubleClick, _
      Lbl25Tai_1.DoubleClick, Lbl25Tai_2.DoubleClick, Lbl25Tai_3.DoubleClick, Lbl25Tai_4.DoubleClick, _
      Lbl25Zu_1.DoubleClick, Lbl25Zu_2.DoubleClick, Lbl25Zu_3.DoubleClick, Lbl25Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 25 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl25maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl25Kou_1.DoubleClick, Lbl25Kou_2.DoubleClick, Lbl25Kou_3.DoubleClick, Lbl25Kou_4.DoubleClick, Lbl25Kou_5.DoubleClick, _
       Lbl25Kou_6.DoubleClick, Lbl25Kou_7.DoubleClick, Lbl25Kou_8.DoubleClick, Lbl25Kou_9.DoubleClick, Lbl25Kou_10.DoubleClick, _
       Lbl25Toku_1.DoubleClick, Lbl25Toku_2.DoubleClick, Lbl25Toku_3.DoubleClick, Lbl25Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 26 grade-type labels.
    ''' </summary>
    Private Sub lbl26_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl26Kate_1.DoubleClick, Lbl26Kate_2.DoubleClick, Lbl26Kate_3.DoubleClick, Lbl26Kate_4.DoubleClick, _
      Lbl26Koku_1.DoubleClick, Lbl26Koku_2.DoubleClick, Lbl26Koku_3.DoubleClick, Lbl26Koku_4.DoubleClick, Lbl26Koku_5.DoubleClick, _
      Lbl26Rika_1.DoubleClick, Lbl26Rika_2.DoubleClick, Lbl26Rika_3.DoubleClick, Lbl26Rika_4.DoubleClick, _
      Lbl26San_1.DoubleClick, Lbl26San_2.DoubleClick, Lbl26San_3.DoubleClick, Lbl26San_4.DoubleClick, _
      Lbl26Sei_1.DoubleClick, Lbl26Sei_2.DoubleClick, Lbl26Sei_3.DoubleClick, _
      Lbl26On_1.DoubleClick, Lbl26On_2.DoubleClick, Lbl26On_3.DoubleClick, Lbl26On_4.DoubleClick, _
      Lbl26Sya_1.DoubleClick, Lbl26Sya_2.DoubleClick, Lbl26Sya_3.DoubleClick, Lbl26Sya_4.DoubleClick, _
      Lbl26Tai_1.DoubleClick, Lbl26Tai_2.DoubleClick, Lbl26Tai_3.DoubleClick, Lbl26Tai_4.DoubleClick, _
      Lbl26Zu_1.DoubleClick, Lbl26Zu_2.DoubleClick, Lbl26Zu_3.DoubleClick, Lbl26Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 26 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl26maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl26Kou_1.DoubleClick, Lbl26Kou_2.DoubleClick, Lbl26Kou_3.DoubleClick, Lbl26Kou_4.DoubleClick, Lbl26Kou_5.DoubleClick, _
       Lbl26Kou_6.DoubleClick, Lbl26Kou_7.DoubleClick, Lbl26Kou_8.DoubleClick, Lbl26Kou_9.DoubleClick, Lbl26Kou_10.DoubleClick, _
       Lbl26Toku_1.DoubleClick, Lbl26Toku_2.DoubleClick, Lbl26Toku_3.DoubleClick, Lbl26Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 27. Sei stops at index 3, so a name such as Lbl27Sei_4 does not appear in this list.
    ''' </summary>
    Private Sub lbl27_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl27Kate_1.DoubleClick, Lbl27Kate_2.DoubleClick, Lbl27Kate_3.DoubleClick, Lbl27Kate_4.DoubleClick, _
      Lbl27Koku_1.DoubleClick, Lbl27Koku_2.DoubleClick, Lbl27Koku_3.DoubleClick, Lbl27Koku_4.DoubleClick, Lbl27Koku_5.DoubleClick, _
      Lbl27Rika_1.DoubleClick, Lbl27Rika_2.DoubleClick, Lbl27Rika_3.DoubleClick, Lbl27Rika_4.DoubleClick, _
      Lbl27San_1.DoubleClick, Lbl27San_2.DoubleClick, Lbl27San_3.DoubleClick, Lbl27San_4.DoubleClick, _
      Lbl27Sei_1.DoubleClick, Lbl27Sei_2.DoubleClick, Lbl27Sei_3.DoubleClick, _
      Lbl27On_1.DoubleClick, Lbl27On_2.DoubleClick, Lbl27On_3.DoubleClick, Lbl27On_4.DoubleClick, _
      Lbl27Sya_1.DoubleClick, Lbl27Sya_2.DoubleClick, Lbl27Sya_3.DoubleClick, Lbl27Sya_4.DoubleClick, _
      Lbl27Tai_1.DoubleClick, Lbl27Tai_2.DoubleClick, Lbl27Tai_3.DoubleClick, Lbl27Tai_4.DoubleClick, _
      Lbl27Zu_1.DoubleClick, Lbl27Zu_2.DoubleClick, Lbl27Zu_3.DoubleClick, Lbl27Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 27 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl27maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl27Kou_1.DoubleClick, Lbl27Kou_2.DoubleClick, Lbl27Kou_3.DoubleClick, Lbl27Kou_4.DoubleClick, Lbl27Kou_5.DoubleClick, _
       Lbl27Kou_6.DoubleClick, Lbl27Kou_7.DoubleClick, Lbl27Kou_8.DoubleClick, Lbl27Kou_9.DoubleClick, Lbl27Kou_10.DoubleClick, _
       Lbl27Toku_1.DoubleClick, Lbl27Toku_2.DoubleClick, Lbl27Toku_3.DoubleClick, Lbl27Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 28 grade-type labels.
    ''' </summary>
    Private Sub lbl28_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl28Kate_1.DoubleClick, Lbl28Kate_2.DoubleClick, Lbl28Kate_3.DoubleClick, Lbl28Kate_4.DoubleClick, _
      Lbl28Koku_1.DoubleClick, Lbl28Koku_2.DoubleClick, Lbl28Koku_3.DoubleClick, Lbl28Koku_4.DoubleClick, Lbl28Koku_5.DoubleClick, _
      Lbl28Rika_1.DoubleClick, Lbl28Rika_2.DoubleClick, Lbl28Rika_3.DoubleClick, Lbl28Rika_4.DoubleClick, _
      Lbl28San_1.DoubleClick, Lbl28San_2.DoubleClick, Lbl28San_3.DoubleClick, Lbl28San_4.DoubleClick, _
      Lbl28Sei_1.DoubleClick, Lbl28Sei_2.DoubleClick, Lbl28Sei_3.DoubleClick, _
      Lbl28On_1.DoubleClick, Lbl28On_2.DoubleClick, Lbl28On_3.DoubleClick, Lbl28On_4.DoubleClick, _
      Lbl28Sya_1.DoubleClick, Lbl28Sya_2.DoubleClick, Lbl28Sya_3.DoubleClick, Lbl28Sya_4.DoubleClick, _
      Lbl28Tai_1.DoubleClick, Lbl28Tai_2.DoubleClick, Lbl28Tai_3.DoubleClick, Lbl28Tai_4.DoubleClick, _
      Lbl28Zu_1.DoubleClick, Lbl28Zu_2.DoubleClick, Lbl28Zu_3.DoubleClick, Lbl28Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 28 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl28maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl28Kou_1.DoubleClick, Lbl28Kou_2.DoubleClick, Lbl28Kou_3.DoubleClick, Lbl28Kou_4.DoubleClick, Lbl28Kou_5.DoubleClick, _
       Lbl28Kou_6.DoubleClick, Lbl28Kou_7.DoubleClick, Lbl28Kou_8.DoubleClick, Lbl28Kou_9.DoubleClick, Lbl28Kou_10.DoubleClick, _
       Lbl28Toku_1.DoubleClick, Lbl28Toku_2.DoubleClick, Lbl28Toku_3.DoubleClick, Lbl28Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 29. The handler body is a single call, so any change in how a label reacts belongs in
    ''' Sei_ABC, not in these 28 handlers.
    ''' </summary>
    Private Sub lbl29_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl29Kate_1.DoubleClick, Lbl29Kate_2.DoubleClick, Lbl29Kate_3.DoubleClick, Lbl29Kate_4.DoubleClick, _
      Lbl29Koku_1.DoubleClick, Lbl29Koku_2.DoubleClick, Lbl29Koku_3.DoubleClick, Lbl29Koku_4.DoubleClick, Lbl29Koku_5.DoubleClick, _
      Lbl29Rika_1.DoubleClick, Lbl29Rika_2.DoubleClick, Lbl29Rika_3.DoubleClick, Lbl29Rika_4.DoubleClick, _
      Lbl29San_1.DoubleClick, Lbl29San_2.DoubleClick, Lbl29San_3.DoubleClick, Lbl29San_4.DoubleClick, _
      Lbl29Sei_1.DoubleClick, Lbl29Sei_2.DoubleClick, Lbl29Sei_3.DoubleClick, _
      Lbl29On_1.DoubleClick, Lbl29On_2.DoubleClick, Lbl29On_3.DoubleClick, Lbl29On_4.DoubleClick, _
      Lbl29Sya_1.DoubleClick, Lbl29Sya_2.DoubleClick, Lbl29Sya_3.DoubleClick, Lbl29Sya_4.DoubleClick, _
      Lbl29Tai_1.DoubleClick, Lbl29Tai_2.DoubleClick, Lbl29Tai_3.DoubleClick, Lbl29Tai_4.DoubleClick, _
      Lbl29Zu_1.DoubleClick, Lbl29Zu_2.DoubleClick, Lbl29Zu_3.DoubleClick, Lbl29Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 29 Kou and Toku labels. Likewise, a change in how they react belongs in Sei_maru.
    ''' </summary>
    Private Sub lbl29maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl29Kou_1.DoubleClick, Lbl29Kou_2.DoubleClick, Lbl29Kou_3.DoubleClick, Lbl29Kou_4.DoubleClick, Lbl29Kou_5.DoubleClick, _
       Lbl29Kou_6.DoubleClick, Lbl29Kou_7.DoubleClick, Lbl29Kou_8.DoubleClick, Lbl29Kou_9.DoubleClick, Lbl29Kou_10.DoubleClick, _
       Lbl29Toku_1.DoubleClick, Lbl29Toku_2.DoubleClick, Lbl29Toku_3.DoubleClick, Lbl29Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 30 grade-type labels.
    ''' </summary>
    Private Sub lbl30_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl30Kate_1.DoubleClick, Lbl30Kate_2.DoubleClick, Lbl30Kate_3.DoubleClick, Lbl30Kate_4.DoubleClick, _
      Lbl30Koku_1.DoubleClick, Lbl30Koku_2.DoubleClick, Lbl30Koku_3.DoubleClick, Lbl30Koku_4.DoubleClick, Lbl30Koku_5.DoubleClick, _
      Lbl30Rika_1.DoubleClick, Lbl30Rika_2.DoubleClick, Lbl30Rika_3.DoubleClick, Lbl30Rika_4.DoubleClick, _
      Lbl30San_1.DoubleClick, Lbl30San_2.DoubleClick, Lbl30San_3.DoubleClick, Lbl30San_4.DoubleClick, _
      Lbl30Sei_1.DoubleClick, Lbl30Sei_2.DoubleClick, Lbl30Sei_3.DoubleClick, _
      Lbl30On_1.DoubleClick, Lbl30On_2.DoubleClick, Lbl30On_3.DoubleClick, Lbl30On_4.DoubleClick, _
      Lbl30Sya_1.DoubleClick, Lbl30Sya_2.DoubleClick, Lbl30Sya_3.DoubleClick, Lbl30Sya_4.DoubleClick, _
      Lbl30Tai_1.DoubleClick, Lbl30Tai_2.DoubleClick, Lbl30Tai_3.DoubleClick, Lbl30Tai_4.DoubleClick, _
      Lbl30Zu_1.DoubleClick, Lbl30Zu_2.DoubleClick, Lbl30Zu_3.DoubleClick, Lbl30Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 30 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl30maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl30Kou_1.DoubleClick, Lbl30Kou_2.DoubleClick, Lbl30Kou_3.DoubleClick, Lbl30Kou_4.DoubleClick, Lbl30Kou_5.DoubleClick, _
       Lbl30Kou_6.DoubleClick, Lbl30Kou_7.DoubleClick, Lbl30Kou_8.DoubleClick, Lbl30Kou_9.DoubleClick, Lbl30Kou_10.DoubleClick, _
       Lbl30Toku_1.DoubleClick, Lbl30Toku_2.DoubleClick, Lbl30Toku_3.DoubleClick, Lbl30Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 31 grade-type labels.
    ''' </summary>
    Private Sub lbl31_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl31Kate_1.DoubleClick, Lbl31Kate_2.DoubleClick, Lbl31Kate_3.DoubleClick, Lbl31Kate_4.DoubleClick, _
      Lbl31Koku_1.DoubleClick, Lbl31Koku_2.DoubleClick, Lbl31Koku_3.DoubleClick, Lbl31Koku_4.DoubleClick, Lbl31Koku_5.DoubleClick, _
      Lbl31Rika_1.DoubleClick, Lbl31Rika_2.DoubleClick, Lbl31Rika_3.DoubleClick, Lbl31Rika_4.DoubleClick, _
      Lbl31San_1.DoubleClick, Lbl31San_2.DoubleClick, Lbl31San_3.DoubleClick, Lbl31San_4.DoubleClick, _
      Lbl31Sei_1.DoubleClick, Lbl31Sei_2.DoubleClick, Lbl31Sei_3.DoubleClick, _
      Lbl31On_1.DoubleClick, Lbl31On_2.DoubleClick, Lbl31On_3.DoubleClick, Lbl31On_4.DoubleClick, _
      Lbl31Sya_1.DoubleClick, Lbl31Sya_2.DoubleClick, Lbl31Sya_3.DoubleClick, Lbl31Sya_4.DoubleClick, _
      Lbl31Tai_1.DoubleClick, Lbl31Tai_2.DoubleClick, Lbl31Tai_3.DoubleClick, Lbl31Tai_4.DoubleClick, _
      Lbl31Zu_1.DoubleClick, Lbl31Zu_2.DoubleClick, Lbl31Zu_3.DoubleClick, Lbl31Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 31 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl31maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl31Kou_1.DoubleClick, Lbl31Kou_2.DoubleClick, Lbl31Kou_3.DoubleClick, Lbl31Kou_4.DoubleClick, Lbl31Kou_5.DoubleClick, _
       Lbl31Kou_6.DoubleClick, Lbl31Kou_7.DoubleClick, Lbl31Kou_8.DoubleClick, Lbl31Kou_9.DoubleClick, Lbl31Kou_10.DoubleClick, _
       Lbl31Toku_1.DoubleClick, Lbl31Toku_2.DoubleClick, Lbl31Toku_3.DoubleClick, Lbl31Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 32. Btn_Setting_Click hides a row's P_Name panels when its name is blank, so labels on
    ''' hidden rows cannot be double-clicked until a name is entered.
    ''' </summary>
    Private Sub lbl32_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl32Kate_1.DoubleClick, Lbl32Kate_2.DoubleClick, Lbl32Kate_3.DoubleClick, Lbl32Kate_4.DoubleClick, _
      Lbl32Koku_1.DoubleClick, Lbl32Koku_2.DoubleClick, Lbl32Koku_3.DoubleClick, Lbl32Koku_4.DoubleClick, Lbl32Koku_5.DoubleClick, _
      Lbl32Rika_1.DoubleClick, Lbl32Rika_2.DoubleClick, Lbl32Rika_3.DoubleClick, Lbl32Rika_4.DoubleClick, _
      Lbl32San_1.DoubleClick, Lbl32San_2.DoubleClick, Lbl32San_3.DoubleClick, Lbl32San_4.DoubleClick, _
      Lbl32Sei_1.DoubleClick, Lbl32Sei_2.DoubleClick, Lbl32Sei_3.DoubleClick, _
      Lbl32On_1.DoubleClick, Lbl32On_2.DoubleClick, Lbl32On_3.DoubleClick, Lbl32On_4.DoubleClick, _
      Lbl32Sya_1.DoubleClick, Lbl32Sya_2.DoubleClick, Lbl32Sya_3.DoubleClick, Lbl32Sya_4.DoubleClick, _
      Lbl32Tai_1.DoubleClick, Lbl32Tai_2.DoubleClick, Lbl32Tai_3.DoubleClick, Lbl32Tai_4.DoubleClick, _
      Lbl32Zu_1.DoubleClick, Lbl32Zu_2.DoubleClick, Lbl32Zu_3.DoubleClick, Lbl32Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 32 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl32maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl32Kou_1.DoubleClick, Lbl32Kou_2.DoubleClick, Lbl32Kou_3.DoubleClick, Lbl32Kou_4.DoubleClick, Lbl32Kou_5.DoubleClick, _
       Lbl32Kou_6.DoubleClick, Lbl32Kou_7.DoubleClick, Lbl32Kou_8.DoubleClick, Lbl32Kou_9.DoubleClick, Lbl32Kou_10.DoubleClick, _
       Lbl32Toku_1.DoubleClick, Lbl32Toku_2.DoubleClick, Lbl32Toku_3.DoubleClick, Lbl32Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 33 grade-type labels.
    ''' </summary>
    Private Sub lbl33_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl33Kate_1.DoubleClick, Lbl33Kate_2.DoubleClick, Lbl33Kate_3.DoubleClick, Lbl33Kate_4.DoubleClick, _
      Lbl33Koku_1.DoubleClick, Lbl33Koku_2.DoubleClick, Lbl33Koku_3.DoubleClick, Lbl33Koku_4.DoubleClick, Lbl33Koku_5.DoubleClick, _
      Lbl33Rika_1.DoubleClick, Lbl33Rika_2.DoubleClick, Lbl33Rika_3.DoubleClick, Lbl33Rika_4.DoubleClick, _
      Lbl33San_1.DoubleClick, Lbl33San_2.DoubleClick, Lbl33San_3.DoubleClick, Lbl33San_4.DoubleClick, _
      Lbl33Sei_1.DoubleClick, Lbl33Sei_2.DoubleClick, Lbl33Sei_3.DoubleClick, _
      Lbl33On_1.DoubleClick, Lbl33On_2.DoubleClick, Lbl33On_3.DoubleClick, Lbl33On_4.DoubleClick, _
      Lbl33Sya_1.DoubleClick, Lbl33Sya_2.DoubleClick, Lbl33Sya_3.DoubleClick, Lbl33Sya_4.DoubleClick, _
      Lbl33Tai_1.DoubleClick, Lbl33Tai_2.DoubleClick, Lbl33Tai_3.DoubleClick, Lbl33Tai_4.DoubleClick, _
      Lbl33Zu_1.DoubleClick, Lbl33Zu_2.DoubleClick, Lbl33Zu_3.DoubleClick, Lbl33Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 33 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl33maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl33Kou_1.DoubleClick, Lbl33Kou_2.DoubleClick, Lbl33Kou_3.DoubleClick, Lbl33Kou_4.DoubleClick, Lbl33Kou_5.DoubleClick, _
       Lbl33Kou_6.DoubleClick, Lbl33Kou_7.DoubleClick, Lbl33Kou_8.DoubleClick, Lbl33Kou_9.DoubleClick, Lbl33Kou_10.DoubleClick, _
       Lbl33Toku_1.DoubleClick, Lbl33Toku_2.DoubleClick, Lbl33Toku_3.DoubleClick, Lbl33Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 34 grade-type labels.
    ''' </summary>
    Private Sub lbl34_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl34Kate_1.DoubleClick, Lbl34Kate_2.DoubleClick, Lbl34Kate_3.DoubleClick, Lbl34Kate_4.DoubleClick, _
      Lbl34Koku_1.DoubleClick, Lbl34Koku_2.DoubleClick, Lbl34Koku_3.DoubleClick, Lbl34Koku_4.DoubleClick, Lbl34Koku_5.DoubleClick, _
      Lbl34Rika_1.DoubleClick, Lbl34Rika_2.DoubleClick, Lbl34Rika_3.DoubleClick, Lbl34Rika_4.DoubleClick, _
      Lbl34San_1.DoubleClick, Lbl34San_2.DoubleClick, Lbl34San_3.DoubleClick, Lbl34San_4.DoubleClick, _
      Lbl34Sei_1.DoubleClick, Lbl34Sei_2.DoubleClick, Lbl34Sei_3.DoubleClick, _
      Lbl34On_1.DoubleClick, Lbl34On_2.DoubleClick, Lbl34On_3.DoubleClick, Lbl34On_4.DoubleClick, _
      Lbl34Sya_1.DoubleClick, Lbl34Sya_2.DoubleClick, Lbl34Sya_3.DoubleClick, Lbl34Sya_4.DoubleClick, _
      Lbl34Tai_1.DoubleClick, Lbl34Tai_2.DoubleClick, Lbl34Tai_3.DoubleClick, Lbl34Tai_4.DoubleClick, _
      Lbl34Zu_1.DoubleClick, Lbl34Zu_2.DoubleClick, Lbl34Zu_3.DoubleClick, Lbl34Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 34 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl34maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl34Kou_1.DoubleClick, Lbl34Kou_2.DoubleClick, Lbl34Kou_3.DoubleClick, Lbl34Kou_4.DoubleClick, Lbl34Kou_5.DoubleClick, _
       Lbl34Kou_6.DoubleClick, Lbl34Kou_7.DoubleClick, Lbl34Kou_8.DoubleClick, Lbl34Kou_9.DoubleClick, Lbl34Kou_10.DoubleClick, _
       Lbl34Toku_1.DoubleClick, Lbl34Toku_2.DoubleClick, Lbl34Toku_3.DoubleClick, Lbl34Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 35 grade-type labels.
    ''' </summary>
    Private Sub lbl35_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
     Lbl35Kate_1.DoubleClick, Lbl35Kate_2.DoubleClick, Lbl35Kate_3.DoubleClick, Lbl35Kate_4.DoubleClick, _
     Lbl35Koku_1.DoubleClick, Lbl35Koku_2.DoubleClick, Lbl35Koku_3.DoubleClick, Lbl35Koku_4.DoubleClick, Lbl35Koku_5.DoubleClick, _
     Lbl35Rika_1.DoubleClick, Lbl35Rika_2.DoubleClick, Lbl35Rika_3.DoubleClick, Lbl35Rika_4.DoubleClick, _
     Lbl35San_1.DoubleClick, Lbl35San_2.DoubleClick, Lbl35San_3.DoubleClick, Lbl35San_4.DoubleClick, _
     Lbl35Sei_1.DoubleClick, Lbl35Sei_2.DoubleClick, Lbl35Sei_3.DoubleClick, _
     Lbl35On_1.DoubleClick, Lbl35On_2.DoubleClick, Lbl35On_3.DoubleClick, Lbl35On_4.DoubleClick, _
     Lbl35Sya_1.DoubleClick, Lbl35Sya_2.DoubleClick, Lbl35Sya_3.DoubleClick, Lbl35Sya_4.DoubleClick, _
     Lbl35Tai_1.DoubleClick, Lbl35Tai_2.DoubleClick, Lbl35Tai_3.DoubleClick, Lbl35Tai_4.DoubleClick, _
     Lbl35Zu_1.DoubleClick, Lbl35Zu_2.DoubleClick, Lbl35Zu_3.DoubleClick, Lbl35Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 35 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl35maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl35Kou_1.DoubleClick, Lbl35Kou_2.DoubleClick, Lbl35Kou_3.DoubleClick, Lbl35Kou_4.DoubleClick, Lbl35Kou_5.DoubleClick, _
       Lbl35Kou_6.DoubleClick, Lbl35Kou_7.DoubleClick, Lbl35Kou_8.DoubleClick, Lbl35Kou_9.DoubleClick, Lbl35Kou_10.DoubleClick, _
       Lbl35Toku_1.DoubleClick, Lbl35Toku_2.DoubleClick, Lbl35Toku_3.DoubleClick, Lbl35Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 36 grade-type labels.
    ''' </summary>
    Private Sub lbl36_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
     Lbl36Kate_1.DoubleClick, Lbl36Kate_2.DoubleClick, Lbl36Kate_3.DoubleClick, Lbl36Kate_4.DoubleClick, _
     Lbl36Koku_1.DoubleClick, Lbl36Koku_2.DoubleClick, Lbl36Koku_3.DoubleClick, Lbl36Koku_4.DoubleClick, Lbl36Koku_5.DoubleClick, _
     Lbl36Rika_1.DoubleClick, Lbl36Rika_2.DoubleClick, Lbl36Rika_3.DoubleClick, Lbl36Rika_4.DoubleClick, _
     Lbl36San_1.DoubleClick, Lbl36San_2.DoubleClick, Lbl36San_3.DoubleClick, Lbl36San_4.DoubleClick, _
     Lbl36Sei_1.DoubleClick, Lbl36Sei_2.DoubleClick, Lbl36Sei_3.DoubleClick, _
     Lbl36On_1.DoubleClick, Lbl36On_2.DoubleClick, Lbl36On_3.DoubleClick, Lbl36On_4.DoubleClick, _
     Lbl36Sya_1.DoubleClick, Lbl36Sya_2.DoubleClick, Lbl36Sya_3.DoubleClick, Lbl36Sya_4.DoubleClick, _
     Lbl36Tai_1.DoubleClick, Lbl36Tai_2.DoubleClick, Lbl36Tai_3.DoubleClick, Lbl36Tai_4.DoubleClick, _
     Lbl36Zu_1.DoubleClick, Lbl36Zu_2.DoubleClick, Lbl36Zu_3.DoubleClick, Lbl36Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 36 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl36maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl36Kou_1.DoubleClick, Lbl36Kou_2.DoubleClick, Lbl36Kou_3.DoubleClick, Lbl36Kou_4.DoubleClick, Lbl36Kou_5.DoubleClick, _
       Lbl36Kou_6.DoubleClick, Lbl36Kou_7.DoubleClick, Lbl36Kou_8.DoubleClick, Lbl36Kou_9.DoubleClick, Lbl36Kou_10.DoubleClick, _
       Lbl36Toku_1.DoubleClick, Lbl36Toku_2.DoubleClick, Lbl36Toku_3.DoubleClick, Lbl36Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 37 grade-type labels.
    ''' </summary>
    Private Sub lbl37_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl37Kate_1.DoubleClick, Lbl37Kate_2.DoubleClick, Lbl37Kate_3.DoubleClick, Lbl37Kate_4.DoubleClick, _
      Lbl37Koku_1.DoubleClick, Lbl37Koku_2.DoubleClick, Lbl37Koku_3.DoubleClick, Lbl37Koku_4.DoubleClick, Lbl37Koku_5.DoubleClick, _
      Lbl37Rika_1.DoubleClick, Lbl37Rika_2.DoubleClick, Lbl37Rika_3.DoubleClick, Lbl37Rika_4.DoubleClick, _
      Lbl37San_1.DoubleClick, Lbl37San_2.DoubleClick, Lbl37San_3.DoubleClick, Lbl37San_4.DoubleClick, _
      Lbl37Sei_1.DoubleClick, Lbl37Sei_2.DoubleClick, Lbl37Sei_3.DoubleClick, _
      Lbl37On_1.DoubleClick, Lbl37On_2.DoubleClick, Lbl37On_3.DoubleClick, Lbl37On_4.DoubleClick, _
      Lbl37Sya_1.DoubleClick, Lbl37Sya_2.DoubleClick, Lbl37Sya_3.DoubleClick, Lbl37Sya_4.DoubleClick, _
      Lbl37Tai_1.DoubleClick, Lbl37Tai_2.DoubleClick, Lbl37Tai_3.DoubleClick, Lbl37Tai_4.DoubleClick, _
      Lbl37Zu_1.DoubleClick, Lbl37Zu_2.DoubleClick, Lbl37Zu_3.DoubleClick, Lbl37Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 37 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl37maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl37Kou_1.DoubleClick, Lbl37Kou_2.DoubleClick, Lbl37Kou_3.DoubleClick, Lbl37Kou_4.DoubleClick, Lbl37Kou_5.DoubleClick, _
       Lbl37Kou_6.DoubleClick, Lbl37Kou_7.DoubleClick, Lbl37Kou_8.DoubleClick, Lbl37Kou_9.DoubleClick, Lbl37Kou_10.DoubleClick, _
       Lbl37Toku_1.DoubleClick, Lbl37Toku_2.DoubleClick, Lbl37Toku_3.DoubleClick, Lbl37Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 38 grade-type labels.
    ''' </summary>
    Private Sub lbl38_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl38Kate_1.DoubleClick, Lbl38Kate_2.DoubleClick, Lbl38Kate_3.DoubleClick, Lbl38Kate_4.DoubleClick, _
      Lbl38Koku_1.DoubleClick, Lbl38Koku_2.DoubleClick, Lbl38Koku_3.DoubleClick, Lbl38Koku_4.DoubleClick, Lbl38Koku_5.DoubleClick, _
      Lbl38Rika_1.DoubleClick, Lbl38Rika_2.DoubleClick, Lbl38Rika_3.DoubleClick, Lbl38Rika_4.DoubleClick, _
      Lbl38San_1.DoubleClick, Lbl38San_2.DoubleClick, Lbl38San_3.DoubleClick, Lbl38San_4.DoubleClick, _
      Lbl38Sei_1.DoubleClick, Lbl38Sei_2.DoubleClick, Lbl38Sei_3.DoubleClick, _
      Lbl38On_1.DoubleClick, Lbl38On_2.DoubleClick, Lbl38On_3.DoubleClick, Lbl38On_4.DoubleClick, _
      Lbl38Sya_1.DoubleClick, Lbl38Sya_2.DoubleClick, Lbl38Sya_3.DoubleClick, Lbl38Sya_4.DoubleClick, _
      Lbl38Tai_1.DoubleClick, Lbl38Tai_2.DoubleClick, Lbl38Tai_3.DoubleClick, Lbl38Tai_4.DoubleClick, _
      Lbl38Zu_1.DoubleClick, Lbl38Zu_2.DoubleClick, Lbl38Zu_3.DoubleClick, Lbl38Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 38 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl38maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl38Kou_1.DoubleClick, Lbl38Kou_2.DoubleClick, Lbl38Kou_3.DoubleClick, Lbl38Kou_4.DoubleClick, Lbl38Kou_5.DoubleClick, _
       Lbl38Kou_6.DoubleClick, Lbl38Kou_7.DoubleClick, Lbl38Kou_8.DoubleClick, Lbl38Kou_9.DoubleClick, Lbl38Kou_10.DoubleClick, _
       Lbl38Toku_1.DoubleClick, Lbl38Toku_2.DoubleClick, Lbl38Toku_3.DoubleClick, Lbl38Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Row 39 grade-type labels.
    ''' </summary>
    Private Sub lbl39_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl39Kate_1.DoubleClick, Lbl39Kate_2.DoubleClick, Lbl39Kate_3.DoubleClick, Lbl39Kate_4.DoubleClick, _
      Lbl39Koku_1.DoubleClick, Lbl39Koku_2.DoubleClick, Lbl39Koku_3.DoubleClick, Lbl39Koku_4.DoubleClick, Lbl39Koku_5.DoubleClick, _
      Lbl39Rika_1.DoubleClick, Lbl39Rika_2.DoubleClick, Lbl39Rika_3.DoubleClick, Lbl39Rika_4.DoubleClick, _
      Lbl39San_1.DoubleClick, Lbl39San_2.DoubleClick, Lbl39San_3.DoubleClick, Lbl39San_4.DoubleClick, _
      Lbl39Sei_1.DoubleClick, Lbl39Sei_2.DoubleClick, Lbl39Sei_3.DoubleClick, _
      Lbl39On_1.DoubleClick, Lbl39On_2.DoubleClick, Lbl39On_3.DoubleClick, Lbl39On_4.DoubleClick, _
      Lbl39Sya_1.DoubleClick, Lbl39Sya_2.DoubleClick, Lbl39Sya_3.DoubleClick, Lbl39Sya_4.DoubleClick, _
      Lbl39Tai_1.DoubleClick, Lbl39Tai_2.DoubleClick, Lbl39Tai_3.DoubleClick, Lbl39Tai_4.DoubleClick, _
      Lbl39Zu_1.DoubleClick, Lbl39Zu_2.DoubleClick, Lbl39Zu_3.DoubleClick, Lbl39Zu_4.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 39 Kou and Toku labels.
    ''' </summary>
    Private Sub lbl39maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl39Kou_1.DoubleClick, Lbl39Kou_2.DoubleClick, Lbl39Kou_3.DoubleClick, Lbl39Kou_4.DoubleClick, Lbl39Kou_5.DoubleClick, _
       Lbl39Kou_6.DoubleClick, Lbl39Kou_7.DoubleClick, Lbl39Kou_8.DoubleClick, Lbl39Kou_9.DoubleClick, Lbl39Kou_10.DoubleClick, _
       Lbl39Toku_1.DoubleClick, Lbl39Toku_2.DoubleClick, Lbl39Toku_3.DoubleClick, Lbl39Toku_4.DoubleClick
        Sei_maru(sender)
    End Sub
    ''' <summary>
    ''' Last row with handlers. The Sei labels have 3 per row, Koku has 5 and the rest have 4, so
    ''' the lists are not all the same length.
    ''' </summary>
    Private Sub lbl40_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
      Lbl40Kate_1.DoubleClick, Lbl40Kate_2.DoubleClick, Lbl40Kate_3.DoubleClick, Lbl40Kate_4.DoubleClick, _
      Lbl40Koku_1.DoubleClick, Lbl40Koku_2.DoubleClick, Lbl40Koku_3.DoubleClick, Lbl40Koku_4.DoubleClick, Lbl40Koku_5.DoubleClick, _
      Lbl40Rika_1.DoubleClick, Lbl40Rika_2.DoubleClick, Lbl40Rika_3.DoubleClick, Lbl40Rika_4.DoubleClick, _
      Lbl40San_1.DoubleClick, Lbl40San_2.DoubleClick, Lbl40San_3.DoubleClick, Lbl40San_4.DoubleClick, _
      Lbl40Sei_1.DoubleClick, Lbl40Sei_2.DoubleClick, Lbl40Sei_3.DoubleClick, _
      Lbl40On_1.DoubleClick, Lbl40On_2.DoubleClick, Lbl40On_3.DoubleClick, Lbl40On_4.DoubleClick, _
      Lbl40Sya_1.DoubleClick, Lbl40Sya_2.DoubleClick, Lbl40Sya_3.DoubleClick, Lbl40Sya_4.DoubleClick, _
      Lbl40Tai_1.DoubleClick, Lbl40Tai_2.DoubleClick, Lbl40Tai_3.DoubleClick, Lbl40Tai_4.DoubleClick, _
      Lbl40Zu_1.DoubleClick, Lbl40Zu_2.DoubleClick, Lbl40Zu_3.DoubleClick, Lbl40Zu_4.DoubleClick
        ' Row 40 is also the upper bound of every 1 To 40 loop in Button2_Click and
        ' Btn_Setting_Click, so the label rows and those loops end at the same row.
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Kou and Toku labels of row 40, the last row handled.
    ''' </summary>
    Private Sub lbl40maru_DoubleClick(sender As System.Object, e As System.EventArgs) Handles _
       Lbl40Kou_1.DoubleClick, Lbl40Kou_2.DoubleClick, Lbl40Kou_3.DoubleClick, Lbl40Kou_4.DoubleClick, Lbl40Kou_5.DoubleClick, _
       Lbl40Kou_6.DoubleClick, Lbl40Kou_7.DoubleClick, Lbl40Kou_8.DoubleClick, Lbl40Kou_9.DoubleClick, Lbl40Kou_10.DoubleClick, _
       Lbl40Toku_1.DoubleClick, Lbl40Toku_2.DoubleClick, Lbl40Toku_3.DoubleClick, Lbl40Toku_4.DoubleClick
        ' Forwarded to Sei_maru like every other maru handler.
        Sei_maru(sender)
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' Rewrites the settings file in a fixed eleven-line order. Lines one to five come from the
    ''' form and the current term flag. Lines six to eleven are read from the existing file first
    ''' and written back as they were. Any reader of this file depends on that line order, so the
    ''' order of the WriteLine calls must not change.
    ''' </summary>
    Private Sub KojinSettingYomiKaki()
        ' Name1 and Name2 hold lines ten and eleven of the settings file. They are locals of this
        ' method and are unrelated to the "Name" & a control keys used in Btn_Setting_Click.
        Dim Name1 As String
        Dim Name2 As String
        '学年末データの前後期データ確認
        Dim ZenGakBasho1 As String = "0"
        ' These six "0" defaults are what a first run writes, because with no settings file
        ' nothing overwrites them.
        Dim ZenGakBasho2 As String = "0"
        Dim KouGakBasho1 As String = "0"
        Dim KouGakBasho2 As String = "0"
        Name1 = "0"
        Name2 = "0"
        ' Without an existing file no read happens, and the defaults go straight into the rewrite
        ' below.
        If System.IO.File.Exists(Application.StartupPath + "\個人設定.seia") Then
            ' The reader and the writer below both use the default UTF-8 encoding, so Japanese
            ' text carried over in lines six to eleven reads back the way it was written.
            Dim objNewCsv5 As StreamReader = New StreamReader(Application.StartupPath + "\個人設定.seia")
            Try
                ' The first five lines are skipped, not kept. They are the year, homeroom teacher,
                ' grade, class and term, and the rewrite below takes all five fresh from the form.
                objNewCsv5.ReadLine()
                objNewCsv5.ReadLine()
                objNewCsv5.ReadLine()
                objNewCsv5.ReadLine()
                ' There is one call per skipped line. Adding or removing a line at the top of the
                ' format means changing this count and the WriteLine calls below together.
                objNewCsv5.ReadLine()
                ' Lines six to eleven are carried over unchanged into the new file. If the file is
                ' missing they stay "0". If the file ends early, ReadLine returns Nothing for the
                ' missing lines, and those are written back as empty lines rather than "0".
                ZenGakBasho1 = objNewCsv5.ReadLine
                ZenGakBasho2 = objNewCsv5.ReadLine
                ' For example, with an eight-line file, this read and the one before it get lines
                ' six and seven, the next read gets line eight, and the last three reads return
                ' Nothing.
                KouGakBasho1 = objNewCsv5.ReadLine
                KouGakBasho2 = objNewCsv5.ReadLine
                Name1 = objNewCsv5.ReadLine
                Name2 = objNewCsv5.ReadLine
            Catch ex As Exception
                ' A read error is only logged. The rewrite still runs: values read before the
                ' error are kept and the rest stay "0".
                WriteLog("Log.txt", "個人設定読み込みエラー！")
            Finally
                ' Closed before the writer below reopens the same file for overwrite. If this
                ' reader were still open, the writer could not get write access and would throw.
                objNewCsv5.Close()
            End Try
        End If

        '書き込み
        Dim objStreamWriter5 As StreamWriter = New StreamWriter(Application.StartupPath + "\個人設定.seia", False)
        ' The writer above was opened with append set to False, so the old contents are already
        ' gone at this point. The carried-over lines survive only because they were read into
        ' locals beforehand. The open itself sits outside this Try, so a failure to open goes up
        ' to the caller's Catch.
        Try
            ' Line one is the year box text as typed, written even when it is empty.
            objStreamWriter5.WriteLine(Txt_Heisei.Text)
            ' Line two is the teacher box. Line three, written next, is the grade, which
            ' KimatsuFile_Copy reads as its third line to choose a template, so the grade has to
            ' stay third.
            objStreamWriter5.WriteLine(TxtTannin.Text)
            ' The grade Tag is written as text, so line three holds whatever the Tag's string form
            ' is.
            objStreamWriter5.WriteLine(GrRad_Gaknen.Tag)
            ' Line four is the class number, written in the string form of the NumericUpDown's
            ' Decimal Value.
            objStreamWriter5.WriteLine(Num_Kumi.Value)
            ' Only 2 is written as 後期. The value 1, the year-end value 3 and an unset 0 are all
            ' written as 前期.
            If ZenkiKouki = 1 Then
                ' Line five: a flag of 1 gives 前期.
                objStreamWriter5.WriteLine("前期")
            ElseIf ZenkiKouki = 2 Then
                objStreamWriter5.WriteLine("後期")
            Else
                ' For example, a year-end run sets ZenkiKouki to 3 in Btn_Setting_Click, so after
                ' that run the file records 前期.
                objStreamWriter5.WriteLine("前期")
            End If
            ' Lines six to eleven go back in the order they were read, so their contents pass
            ' through this rewrite unchanged.
            objStreamWriter5.WriteLine(ZenGakBasho1)
            objStreamWriter5.WriteLine(ZenGakBasho2)
            objStreamWriter5.WriteLine(KouGakBasho1)
            objStreamWriter5.WriteLine(KouGakBasho2)
            objStreamWriter5.WriteLine(Name1)
            objStreamWriter5.WriteLine(Name2)
        Catch ex As Exception
            ' The file was truncated when it was opened. After an error it holds only the lines
            ' written before the error, which Close in the Finally flushes.
            WriteLog("Log.txt", "個人設定書き込みエラー！")
        Finally
            ' Close flushes the buffered lines. Until it runs, the file on disk can be shorter
            ' than what was written.
            objStreamWriter5.Close()
        End Try
    End Sub
    Private Sub Btn_SetCSVLoad_Click(sender As System.Object, e As System.EventArgs) Handles Btn_SetCSVLoad.Click
        MsgBox("この機能はまだ実装されていません。")
    End Sub
#Region "一覧表作成"
    ''' <summary>
    ''' Builds the class list from the form. The steps are: pick the grade layout, set the term
    ''' flag, show or hide the pupil rows, size the separator lines, work out the target workbook
    ''' path and save it. Settings are saved last, and for year-end both terms' data is loaded
    ''' afterwards.
    ''' </summary>
    Private Sub Btn_Setting_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Setting.Click
        ' The window is owned by the form, so it stays above it while the build runs.
        Dim PW As New ProgressWindow()
        PW.Owner = Me
        ' Show is modeless, so the build goes on running on this same thread. The window gets its
        ' chance to repaint when DoEvents runs below.
        PW.Show()
        ' The wait cursor is put back both after the save and in the Finally, so an exception does
        ' not leave it in place.
        Me.Cursor = Cursors.WaitCursor
        ' Progress during the build is reported to the window's bar, not to the form's own
        ' ProgressBar.
        Dim Pro As System.Windows.Forms.ProgressBar = PW.ProgressBar1
        Try
            ' GakSetting is the layout code passed to Btn_Setting_ExcelSave: 1 for grades 1 and 2,
            ' 2 for grades 3 and 4, 3 for grades 5 and 6, and 0 for anything else.
            Dim GakSetting As Integer
            Dim GakkiFolder As String
            Dim ExlFile As String
            Dim ExlFolder As String
            ' ExlFile2 is the full workbook path the save writes to.
            Dim ExlFile2 As String
            ' Controls are reached by key through this Hashtable and late binding. A key with no
            ' entry returns Nothing, and the following member call then throws, which ends in the
            ' Catch at the bottom. The keys built below ("Line1".."Line13", "P_Name1".."P_Name40",
            ' "Txt_Name1".."Txt_Name40", "Name1".."Name40" and their "_2" forms) must all be
            ' present.
            Dim MyControlCollection As Hashtable = CreateControlCollection(Me)
            ' Grades 1 and 2 share one layout and grades 5 and 6 share another. Grades 3 and 4
            ' each get their own layout name but the same GakSetting of 2. Any other Tag value
            ' falls back to the lower-grade layout with GakSetting 0.
            Select Case GrRad_Gaknen.Tag
                ' Tag is an Object compared with Integer cases, so a Tag holding the text "3"
                ' still matches Case 3. Text that is not a number throws, and the Catch handles
                ' it.
                Case 1
                    GAKUNENSET("低学年用")
                    GakSetting = 1
                Case 2
                    GAKUNENSET("低学年用")
                    GakSetting = 1
                Case 3
                    GAKUNENSET("3年生用")
                    GakSetting = 2
                Case 4
                    GAKUNENSET("4年生用")
                    GakSetting = 2
                Case 5
                    GAKUNENSET("高学年用")
                    GakSetting = 3
                Case 6
                    GAKUNENSET("高学年用")
                    GakSetting = 3
                Case Else
                    GAKUNENSET("低学年用")
                    GakSetting = 0
            End Select
            ' Lets the progress window paint before the long steps that follow.
            My.Application.DoEvents()
            ' Progress rises 5, 7, 10 through this method. Each value has to lie inside the bar's
            ' Minimum to Maximum range, or setting it throws.
            Pro.Value = 5
            ' If no term radio is checked, ZenkiKouki keeps its earlier value, or 0 on the first
            ' run. The path logic below then treats it as a term, not as year-end.
            If Rad_Zenki.Checked = True Then
                ' 1 is 前期. The save path below then takes its folder from GakkiFolderHantei.
                ZenkiKouki = 1
            ElseIf Rad_Kouki.Checked = True Then
                ZenkiKouki = 2
            ElseIf Rad_Kimatsu.Checked = True Then
                ' This runs before ZenkiKouki becomes 3 and before the save further down writes to
                ' 学年末データ.xls.
                KimatsuFile_Copy()
                ' With 3 set, the save goes to 学年末データ.xls, which KimatsuFile_Copy has just rebuilt
                ' from the template.
                ZenkiKouki = 3
            End If
            '考査・観点設定解除
            For LineNu As Integer = 1 To 13
                ' All 13 lines collapse to 5 by 5 first. If no pupil has a name they keep that
                ' size, because the regrowth below runs only for named pupils.
                MyControlCollection.Item("Line" & LineNu).size = New System.Drawing.Size(5, 5)
            Next
            '名前の設定
            Dim high As Integer = 5
            ' high grows by 27 for each named pupil. With three names it ends at 5 + 3 × 27 = 86,
            ' so the lines become 5 wide and 86 tall.
            For a As Integer = 1 To 40
                Dim Sname3 As String = "P_Name" & a
                ' Each row has two panels, P_Name and its "_2" counterpart, which are always shown
                ' and hidden together.
                Dim Sname4 As String = "P_Name" & a & "_2"
                ' Both row panels are shown first and hidden again only for blank entries. This
                ' way a row hidden on an earlier run comes back once a name is entered.
                MyControlCollection.Item(Sname3).visible = True
                MyControlCollection.Item(Sname4).visible = True
                ' The name is read from the Txt_Name box and copied into two labels, Name and
                ' Name_2, so both panels of the row show the same text.
                Dim Sname1 As String = "Txt_Name" & a
                Dim Name1 As String = "Name" & a
                Dim Name2 As String = "Name" & a & "_2"
                ' A name must be longer than one character to count. A one-character entry is
                ' cleared and its row hidden, the same as an empty box.
                If Len(MyControlCollection.Item(Sname1).Text) > 1 Then
                    ' Len counts characters without trimming, so an entry of two spaces has Len 2
                    ' and is treated as a name.
                    MyControlCollection.Item(Name1).Text = MyControlCollection.Item(Sname1).Text
                    MyControlCollection.Item(Name2).Text = MyControlCollection.Item(Sname1).Text
                    ' high counts named pupils, not row positions. Names in rows 1 and 40 alone
                    ' still end at 5 + 2 × 27 = 59.
                    high += 27
                    ' The size is reset on every named pupil. Only the value set for the last
                    ' named pupil remains.
                    For LineNu As Integer = 1 To 13
                        MyControlCollection.Item("Line" & LineNu).size = New System.Drawing.Size(5, high)
                    Next
                Else
                    ' Clearing both labels keeps a name from an earlier run from staying on a row
                    ' that is now hidden.
                    MyControlCollection.Item(Name1).Text = ""
                    MyControlCollection.Item(Name2).Text = ""
                    MyControlCollection.Item(Sname3).visible = False
                    MyControlCollection.Item(Sname4).visible = False
                End If
            Next
            ' The name and line layout is finished at this point. The remaining steps only work
            ' out paths, save and load.
            Pro.Value = 7
            ' Year-end always uses the 後期 folder. Otherwise the folder comes from
            ' GakkiFolderHantei.
            If ZenkiKouki = 3 Then
                GakkiFolder = "後期"
            Else
                GakkiFolder = GakkiFolderHantei()
            End If
            Pro.Value = 10
            'ファイル名所得
            ExlFile = Exl_FileNameHantei()
            ' ExlFolder and ExlFile come from separate helpers. Together with the term folder they
            ' form the three path parts below.
            ExlFolder = Exl_FolderNameHantei()

            ' For a term the path is StartupPath\<term folder>\<ExlFolder>\<ExlFile>. For year-end
            ' it is the single 学年末データ.xls in StartupPath. ExlFolder and ExlFile are still worked
            ' out in the year-end case, because the data loads at the end use them.
            If Not ZenkiKouki = 3 Then
                ' For example, term folder 前期, folder 1組 and file 成績.xls give
                ' StartupPath\前期\1組\成績.xls.
                ExlFile2 = Application.StartupPath & "\" & GakkiFolder & "\" & ExlFolder & "\" & ExlFile
            ElseIf ZenkiKouki = 3 Then
                ' The year-end save ignores GakkiFolder, ExlFolder and ExlFile and always targets
                ' the one workbook beside the executable.
                ExlFile2 = Application.StartupPath & "\学年末データ.xls"
            Else
                ExlFile2 = Application.StartupPath & "\" & GakkiFolder & "\" & ExlFolder & "\" & ExlFile
            End If
            ' The same progress bar is handed on, so the save reports into the progress window.
            Btn_Setting_ExcelSave(ExlFile2, GakSetting, Pro)

            ' Settings are written only after the save returns. An exception in any earlier step
            ' skips this, and the settings file keeps its previous contents. ZenkiKouki must
            ' already be set here, because it decides the term line written.
            KojinSettingYomiKaki()

            ' The progress window is closed before the message boxes, so it does not stay above
            ' the modal dialog.
            PW.Close()
            ' The cursor is reset here as well as in the Finally, so the normal cursor shows while
            ' the message box waits.
            Me.Cursor = Cursors.Default

            ' Not applies after the comparison, so this reads as Not (ZenkiKouki = 3), and the
            ' flag values 0, 1 and 2 all take this branch.
            If Not ZenkiKouki = 3 Then
                ' Chr(13) & Chr(10) is a CR LF pair, which puts the second sentence on its own
                ' line in the balloon.
                Me.NotifyIcon1.BalloonTipText = "設定完了！" & Chr(13) & Chr(10) & "成績評価ができます。"
                ' The argument is a timeout in milliseconds. The system applies its own limits to
                ' it, so the balloon does not vanish after 50 ms.
                Me.NotifyIcon1.ShowBalloonTip(50)
                ' For a term the balloon is raised first and the modal box then waits for OK.
                MsgBox("設定完了", MsgBoxStyle.OkOnly, Setting.App_Ver)
            ElseIf ZenkiKouki = 3 Then
                ' MsgBox is modal, so loading the term data starts only after the teacher presses
                ' OK.
                MsgBox("設定完了" & Chr(13) & Chr(10) & "学年末評価のため、前期・後期データを読み込みます。", MsgBoxStyle.OkOnly, Setting.App_Ver)
                ' The year-end loads use the folder and file names worked out above, not the
                ' 学年末データ.xls path used for the save.
                Excel_DataLoad_Kimatsu("前期", ExlFolder, ExlFile)
                ' Kimatsu runs only after the 前期 load returns, with the same folder and file
                ' names. An exception in either load skips the rest of this branch.
                Kimatsu(ExlFolder, ExlFile)
                ' This balloon appears only if both loads return without an exception. Otherwise
                ' the Catch shows the error instead.
                Me.NotifyIcon1.BalloonTipText = "設定完了！" & Chr(13) & Chr(10) & "学年末評価ができます。"
                Me.NotifyIcon1.ShowBalloonTip(50)
            End If
        Catch ex As Exception
            ' Any failure above, including a missing control key, ends here. The error is shown
            ' and also written to Log.txt.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR!")
            ' The log line is a fixed prefix followed directly by the exception message, with no
            ' separator between them.
            WriteLog("Log.txt", "設定エラー" & ex.Message)
        Finally
            ' This clears the form's own progress bar. The bar that advanced during the build
            ' belongs to the progress window.
            ProgressBar.Value = 0
            ' On success PW was already closed above, and closing a modeless form disposes it, so
            ' this step is skipped. It closes the window only when an exception came first.
            If Not PW.IsDisposed Then PW.Close()
            ' This runs on every path, so the cursor is back to normal even when the Catch has
            ' shown an error.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region
End Class
