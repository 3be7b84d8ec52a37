Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lbl23Sya_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Koku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Sya_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Sya_1 As System.Windows.Forms.Label
    Friend WithEvents Name23 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Koku_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Koku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Koku_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl23Koku_1 As System.Windows.Forms.Label
    Friend WithEvents P_Name22 As System.Windows.Forms.Panel
    Friend WithEvents Lbl22On_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sei_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl22On_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Rika_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl22On_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sei_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sei_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Rika_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl22San_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Rika_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl22San_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Rika_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl22San_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sya_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl22San_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sya_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Koku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sya_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Sya_1 As System.Windows.Forms.Label
    Friend WithEvents Name22 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Koku_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Koku_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Koku_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl22Koku_1 As System.Windows.Forms.Label
    Friend WithEvents P_Name21 As System.Windows.Forms.Panel
    Friend WithEvents Lbl21On_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Sei_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl21On_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Rika_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl21On_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Sei_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Sei_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Rika_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl21San_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Rika_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl21San_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Rika_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl21San_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Sya_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl21San_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Sya_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Koku_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl21Sya_3 As System.Windows.Forms.Label

End Class
