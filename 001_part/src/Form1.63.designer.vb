Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl33Kou_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Kou_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Toku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Toku_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Toku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl33Toku_2 As System.Windows.Forms.Label

    Friend WithEvents Name33_2 As System.Windows.Forms.Label

    Friend WithEvents P_Name32_2 As System.Windows.Forms.Panel
    Friend WithEvents Lbl32Kou_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Kou_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Toku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Toku_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Toku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl32Toku_2 As System.Windows.Forms.Label

    Friend WithEvents Name32_2 As System.Windows.Forms.Label

    Friend WithEvents P_Name31_2 As System.Windows.Forms.Panel
    Friend WithEvents Lbl31Kou_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Kou_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Toku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Toku_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Toku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl31Toku_2 As System.Windows.Forms.Label

    Friend WithEvents Name31_2 As System.Windows.Forms.Label

    Friend WithEvents P_Name30_2 As System.Windows.Forms.Panel
    Friend WithEvents Lbl30Kou_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl30Kou_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl30Kou_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl30Kou_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl30Kou_10 As System.Windows.Forms.Label
    Friend WithEvents Lbl30Kou_1 As System.Windows.Forms.Label

End Class
