Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フィールド
#Region "フィールド"


    ''' <summary>
    ''' Each entry's labels carry its number in the field name (13, 14, 20). Kou labels are numbered
    ''' 1 to 10 and Toku labels 1 to 4. Declaration order is not numeric, and does not need to be.
    ''' </summary>
    Friend WithEvents Lbl14Kou_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class attach through Handles clauses, and
    ''' assigning a new control to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Lbl14Kou_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Kou_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Kou_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Kou_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Toku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Toku_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Toku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl14Toku_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Name14_2 carries entry number 14 like the Kou and Toku labels above, but it is a separate
    ''' Label and not part of either numbered series.
    ''' </summary>
    Friend WithEvents Name14_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a container, so hiding, moving or disabling it affects every control placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents P_Name13_2 As System.Windows.Forms.Panel
    Friend WithEvents Lbl13Kou_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Kou_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Toku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Toku_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Toku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl13Toku_2 As System.Windows.Forms.Label
    Friend WithEvents Name13_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic accepts Japanese letters in identifiers; renaming one of these fields also
    ''' means changing every Handles clause that names it.
    ''' </summary>
    Friend WithEvents 編集ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This field differs from the one above only by its trailing 1, so each is its own field and a
    ''' Handles clause on one does not cover the other.
    ''' </summary>
    Friend WithEvents ヘルプToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a dividing line between the menu items around it.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' P_Name20_2 is the entry 20 Panel, matching P_Name13_2 for entry 13.
    ''' </summary>
    Friend WithEvents P_Name20_2 As System.Windows.Forms.Panel
    Friend WithEvents Lbl20Kou_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Kou_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The entry 20 Toku labels follow the same 4, 1, 3, 2 order as those of entries 13 and 14.
    ''' </summary>
    Friend WithEvents Lbl20Toku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Toku_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Toku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl20Toku_2 As System.Windows.Forms.Label
    Friend WithEvents Name20_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings in the same container. Moving one of
    ''' these two to another container lets both be checked at once.
    ''' </summary>
    Friend WithEvents Rad_Kouki As System.Windows.Forms.RadioButton
    Friend WithEvents Rad_Zenki As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The radio button note above applies here: their exclusion follows whichever container holds
    ''' them.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SettingClear As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex is -1 while no item is chosen, so any code that reads it must allow for that
    ''' value.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AllClearBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' News is a TextBox despite its name, so its Text property is whatever is typed or assigned.
    ''' </summary>
    Friend WithEvents News As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A plain TextBox puts no limit on the format of the text it accepts.
    ''' </summary>
    Friend WithEvents TxtBox_Mail As System.Windows.Forms.TextBox


#End Region


End Class
