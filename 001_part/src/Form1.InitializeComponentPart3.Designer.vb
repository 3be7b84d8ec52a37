Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Lbl35Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl35Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl35Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl35Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl35Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl35Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl35Toku_2 = New System.Windows.Forms.Label()
        Me.Name35_2 = New System.Windows.Forms.Label()
        Me.P_Name34_2 = New System.Windows.Forms.Panel()
        Me.Lbl34Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl34Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl34Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl34Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl34Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl34Toku_2 = New System.Windows.Forms.Label()
        Me.Name34_2 = New System.Windows.Forms.Label()
        Me.P_Name33_2 = New System.Windows.Forms.Panel()
        Me.Lbl33Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl33Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl33Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl33Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl33Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl33Toku_2 = New System.Windows.Forms.Label()
        Me.Name33_2 = New System.Windows.Forms.Label()
        Me.P_Name32_2 = New System.Windows.Forms.Panel()
        Me.Lbl32Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl32Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl32Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl32Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl32Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl32Toku_2 = New System.Windows.Forms.Label()
        Me.Name32_2 = New System.Windows.Forms.Label()
        Me.P_Name31_2 = New System.Windows.Forms.Panel()
        Me.Lbl31Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl31Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl31Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl31Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl31Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl31Toku_2 = New System.Windows.Forms.Label()
        Me.Name31_2 = New System.Windows.Forms.Label()
        Me.P_Name30_2 = New System.Windows.Forms.Panel()
        Me.Lbl30Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl30Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl30Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl30Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl30Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl30Toku_2 = New System.Windows.Forms.Label()
        Me.Name30_2 = New System.Windows.Forms.Label()
        Me.P_Name29_2 = New System.Windows.Forms.Panel()
        Me.Lbl29Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl29Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl29Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl29Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl29Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl29Toku_2 = New System.Windows.Forms.Label()
        Me.Name29_2 = New System.Windows.Forms.Label()
        Me.P_Name28_2 = New System.Windows.Forms.Panel()
        Me.Lbl28Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl28Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl28Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl28Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl28Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl28Toku_2 = New System.Windows.Forms.Label()
        Me.Name28_2 = New System.Windows.Forms.Label()
        Me.P_Name27_2 = New System.Windows.Forms.Panel()
        Me.Lbl27Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl27Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl27Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl27Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl27Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl27Toku_2 = New System.Windows.Forms.Label()
        Me.Name27_2 = New System.Windows.Forms.Label()
        Me.P_Name26_2 = New System.Windows.Forms.Panel()
        Me.Lbl26Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl26Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl26Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl26Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl26Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl26Toku_2 = New System.Windows.Forms.Label()
        Me.Name26_2 = New System.Windows.Forms.Label()
        Me.P_Name25_2 = New System.Windows.Forms.Panel()
        Me.Lbl25Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl25Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl25Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl25Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl25Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl25Toku_2 = New System.Windows.Forms.Label()
        Me.Name25_2 = New System.Windows.Forms.Label()
        Me.P_Name24_2 = New System.Windows.Forms.Panel()
        Me.Lbl24Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl24Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl24Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl24Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl24Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl24Toku_2 = New System.Windows.Forms.Label()
        Me.Name24_2 = New System.Windows.Forms.Label()
        Me.P_Name23_2 = New System.Windows.Forms.Panel()
        Me.Lbl23Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl23Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl23Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl23Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl23Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl23Toku_2 = New System.Windows.Forms.Label()
        Me.Name23_2 = New System.Windows.Forms.Label()
        Me.P_Name22_2 = New System.Windows.Forms.Panel()
        Me.Lbl22Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl22Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl22Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl22Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl22Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl22Toku_2 = New System.Windows.Forms.Label()
        Me.Name22_2 = New System.Windows.Forms.Label()
        Me.P_Name21_2 = New System.Windows.Forms.Panel()
        Me.Lbl21Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl21Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl21Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl21Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl21Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl21Toku_2 = New System.Windows.Forms.Label()
        Me.Name21_2 = New System.Windows.Forms.Label()
        Me.P_Name20_2 = New System.Windows.Forms.Panel()
        Me.Lbl20Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl20Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl20Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl20Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl20Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl20Toku_2 = New System.Windows.Forms.Label()
        Me.Name20_2 = New System.Windows.Forms.Label()
        Me.P_Name19_2 = New System.Windows.Forms.Panel()
        Me.Lbl19Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl19Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl19Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl19Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl19Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl19Toku_2 = New System.Windows.Forms.Label()
        Me.Name19_2 = New System.Windows.Forms.Label()
        Me.P_Name18_2 = New System.Windows.Forms.Panel()
        Me.Lbl18Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl18Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl18Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl18Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl18Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl18Toku_2 = New System.Windows.Forms.Label()
        Me.Name18_2 = New System.Windows.Forms.Label()
        Me.P_Name17_2 = New System.Windows.Forms.Panel()
        Me.Lbl17Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl17Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl17Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl17Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl17Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl17Toku_2 = New System.Windows.Forms.Label()
        Me.Name17_2 = New System.Windows.Forms.Label()
        Me.P_Name16_2 = New System.Windows.Forms.Panel()
        Me.Lbl16Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl16Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl16Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl16Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl16Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl16Toku_2 = New System.Windows.Forms.Label()
        Me.Name16_2 = New System.Windows.Forms.Label()
        Me.P_Name15_2 = New System.Windows.Forms.Panel()
        Me.Lbl15Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl15Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl15Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl15Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl15Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl15Toku_2 = New System.Windows.Forms.Label()
        Me.Name15_2 = New System.Windows.Forms.Label()
        Me.P_Name14_2 = New System.Windows.Forms.Panel()
        Me.Lbl14Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl14Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl14Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl14Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl14Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl14Toku_2 = New System.Windows.Forms.Label()
        Me.Name14_2 = New System.Windows.Forms.Label()
        Me.P_Name13_2 = New System.Windows.Forms.Panel()
        Me.Lbl13Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl13Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl13Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl13Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl13Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl13Toku_2 = New System.Windows.Forms.Label()
        Me.Name13_2 = New System.Windows.Forms.Label()
        Me.P_Name12_2 = New System.Windows.Forms.Panel()
        Me.Lbl12Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl12Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl12Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl12Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl12Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl12Toku_2 = New System.Windows.Forms.Label()
        Me.Name12_2 = New System.Windows.Forms.Label()
        Me.P_Name11_2 = New System.Windows.Forms.Panel()
        Me.Lbl11Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl11Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl11Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl11Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl11Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl11Toku_2 = New System.Windows.Forms.Label()
        Me.Name11_2 = New System.Windows.Forms.Label()
        Me.P_Name10_2 = New System.Windows.Forms.Panel()
        Me.Lbl10Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl10Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl10Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl10Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl10Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl10Toku_2 = New System.Windows.Forms.Label()
        Me.Name10_2 = New System.Windows.Forms.Label()
        Me.P_Name9_2 = New System.Windows.Forms.Panel()
        Me.Lbl9Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl9Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl9Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl9Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl9Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl9Toku_2 = New System.Windows.Forms.Label()
        Me.Name9_2 = New System.Windows.Forms.Label()
        Me.P_Name8_2 = New System.Windows.Forms.Panel()
        Me.Lbl8Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl8Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl8Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl8Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl8Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl8Toku_2 = New System.Windows.Forms.Label()
        Me.Name8_2 = New System.Windows.Forms.Label()
        Me.P_Name7_2 = New System.Windows.Forms.Panel()
        Me.Lbl7Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl7Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl7Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl7Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl7Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl7Toku_2 = New System.Windows.Forms.Label()
        Me.Name7_2 = New System.Windows.Forms.Label()
        Me.P_Name6_2 = New System.Windows.Forms.Panel()
        Me.Lbl6Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl6Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl6Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl6Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl6Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl6Toku_2 = New System.Windows.Forms.Label()
        Me.Name6_2 = New System.Windows.Forms.Label()
        Me.P_Name5_2 = New System.Windows.Forms.Panel()
        Me.Lbl5Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl5Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl5Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl5Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl5Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl5Toku_2 = New System.Windows.Forms.Label()
        Me.Name5_2 = New System.Windows.Forms.Label()
        Me.P_Name4_2 = New System.Windows.Forms.Panel()
        Me.Lbl4Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl4Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl4Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl4Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl4Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl4Toku_2 = New System.Windows.Forms.Label()
        Me.Name4_2 = New System.Windows.Forms.Label()
        Me.P_Name3_2 = New System.Windows.Forms.Panel()
        Me.Lbl3Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl3Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl3Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl3Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl3Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl3Toku_2 = New System.Windows.Forms.Label()
        Me.Name3_2 = New System.Windows.Forms.Label()
        Me.P_Name2_2 = New System.Windows.Forms.Panel()
        Me.Lbl2Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl2Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl2Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl2Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl2Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl2Toku_2 = New System.Windows.Forms.Label()
        Me.Name2_2 = New System.Windows.Forms.Label()
        Me.P_Name1_2 = New System.Windows.Forms.Panel()
        Me.Lbl1Kou_9 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_7 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_4 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_6 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_10 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_1 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_8 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_5 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_3 = New System.Windows.Forms.Label()
        Me.Lbl1Kou_2 = New System.Windows.Forms.Label()
        Me.Lbl1Toku_4 = New System.Windows.Forms.Label()
        Me.Lbl1Toku_1 = New System.Windows.Forms.Label()
        Me.Lbl1Toku_3 = New System.Windows.Forms.Label()
        Me.Lbl1Toku_2 = New System.Windows.Forms.Label()
        Me.Name1_2 = New System.Windows.Forms.Label()
        Me.Tab4_INFO = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_LastUpdate = New System.Windows.Forms.Label()
        Me.TxtBox_URL = New System.Windows.Forms.LinkLabel()
        Me.TxtBox_Mail = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Lbl_AppVer_Sub = New System.Windows.Forms.Label()
        Me.Lbl_App1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_Creator = New System.Windows.Forms.Label()
        Me.Lbl_Info2 = New System.Windows.Forms.Label()
        Me.Lbl_Info1 = New System.Windows.Forms.Label()
        Me.Tab5_HP = New System.Windows.Forms.TabPage()
        Me.News = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.WebGoBtn = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolTip_Shimei = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TAB1_SET.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GrRad_Gaknen.SuspendLayout()
        Me.GrNum_Kumi.SuspendLayout()
        CType(Me.Num_Kumi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB2_SEI.SuspendLayout()
        CType(Me.Split_Seiseki1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Split_Seiseki1.Panel1.SuspendLayout()
        Me.Split_Seiseki1.Panel2.SuspendLayout()
        Me.Split_Seiseki1.SuspendLayout()
        Me.P_Name40.SuspendLayout()
        Me.P_Name35.SuspendLayout()
        Me.P_Name39.SuspendLayout()
        Me.P_Name1.SuspendLayout()
        Me.P_Name38.SuspendLayout()
        Me.P_Name34.SuspendLayout()
        Me.P_Name37.SuspendLayout()
        Me.P_Name33.SuspendLayout()
        Me.P_Name36.SuspendLayout()
        Me.P_Name29.SuspendLayout()
        Me.P_Name32.SuspendLayout()
        Me.P_Name28.SuspendLayout()
        Me.P_Name31.SuspendLayout()
        Me.P_Name24.SuspendLayout()
        Me.P_Name30.SuspendLayout()
        Me.P_Name27.SuspendLayout()
        Me.P_Name2.SuspendLayout()
        Me.P_Name26.SuspendLayout()
        Me.P_Name23.SuspendLayout()
        Me.P_Name3.SuspendLayout()
        Me.P_Name22.SuspendLayout()
        Me.P_Name4.SuspendLayout()
        Me.P_Name21.SuspendLayout()
        Me.P_Name25.SuspendLayout()
        Me.P_Name5.SuspendLayout()
        Me.P_Name6.SuspendLayout()
        Me.P_Name19.SuspendLayout()
        Me.P_Name7.SuspendLayout()
        Me.P_Name18.SuspendLayout()
        Me.P_Name8.SuspendLayout()
        Me.P_Name17.SuspendLayout()
        Me.P_Name9.SuspendLayout()
        Me.P_Name16.SuspendLayout()
        Me.P_Name20.SuspendLayout()
        Me.P_Name10.SuspendLayout()
        Me.P_Name11.SuspendLayout()
        Me.P_Name14.SuspendLayout()
        Me.P_Name15.SuspendLayout()
        Me.P_Name13.SuspendLayout()
        Me.P_Name12.SuspendLayout()
        Me.TAB3_SEI2.SuspendLayout()
        CType(Me.Split_Seiseki2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Split_Seiseki2.Panel1.SuspendLayout()
        Me.Split_Seiseki2.Panel2.SuspendLayout()
        Me.Split_Seiseki2.SuspendLayout()
        Me.P_Name40_2.SuspendLayout()
        Me.P_Name39_2.SuspendLayout()
        Me.P_Name38_2.SuspendLayout()
        Me.P_Name37_2.SuspendLayout()
        Me.P_Name36_2.SuspendLayout()
        Me.P_Name35_2.SuspendLayout()
        Me.P_Name34_2.SuspendLayout()
        Me.P_Name33_2.SuspendLayout()
        Me.P_Name32_2.SuspendLayout()
        Me.P_Name31_2.SuspendLayout()
        Me.P_Name30_2.SuspendLayout()
        Me.P_Name29_2.SuspendLayout()
        Me.P_Name28_2.SuspendLayout()
        Me.P_Name27_2.SuspendLayout()
        Me.P_Name26_2.SuspendLayout()
        Me.P_Name25_2.SuspendLayout()
        Me.P_Name24_2.SuspendLayout()
        Me.P_Name23_2.SuspendLayout()
        Me.P_Name22_2.SuspendLayout()
        Me.P_Name21_2.SuspendLayout()
        Me.P_Name20_2.SuspendLayout()
        Me.P_Name19_2.SuspendLayout()
        Me.P_Name18_2.SuspendLayout()
        Me.P_Name17_2.SuspendLayout()
        Me.P_Name16_2.SuspendLayout()
        Me.P_Name15_2.SuspendLayout()
        Me.P_Name14_2.SuspendLayout()
        Me.P_Name13_2.SuspendLayout()
        Me.P_Name12_2.SuspendLayout()
        Me.P_Name11_2.SuspendLayout()
        Me.P_Name10_2.SuspendLayout()
        Me.P_Name9_2.SuspendLayout()
        Me.P_Name8_2.SuspendLayout()
        Me.P_Name7_2.SuspendLayout()
        Me.P_Name6_2.SuspendLayout()
        Me.P_Name5_2.SuspendLayout()
        Me.P_Name4_2.SuspendLayout()
        Me.P_Name3_2.SuspendLayout()
        Me.P_Name2_2.SuspendLayout()
        Me.P_Name1_2.SuspendLayout()
        Me.Tab4_INFO.SuspendLayout()
        Me.Tab5_HP.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.BackgroundImage = Global.一覧表作成アプリケーション.My.Resources.Resources.AzurePink
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel1.Controls.Add(Me.ChBox_PageSet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AllClearBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Gak_Nin)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ProgressBar)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Data_Save)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Data_Load)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MenuStrip1)
        Me.SplitContainer1.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.ForeColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Size = New System.Drawing.Size(1094, 672)
        Me.SplitContainer1.SplitterDistance = 79
        Me.SplitContainer1.TabIndex = 0
        '
        'ChBox_PageSet
        '
        Me.ChBox_PageSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChBox_PageSet.AutoSize = True
        Me.ChBox_PageSet.Location = New System.Drawing.Point(831, 54)
        Me.ChBox_PageSet.Name = "ChBox_PageSet"
        Me.ChBox_PageSet.Size = New System.Drawing.Size(100, 16)
        Me.ChBox_PageSet.TabIndex = 5
        Me.ChBox_PageSet.Text = "余白設定をする"
        Me.ChBox_PageSet.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"==初期設定==", "年度", "担任氏名", "生徒氏名", "==各教科==", "国語", "社会", "算数", "理科", "生活", "音楽", "図工", "体育", "==特活・行動==", "特別活動", "行動のようす"})
        Me.ComboBox1.Location = New System.Drawing.Point(4, 29)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(85, 52)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Clear"
        Me.ToolTip_Shimei.SetToolTip(Me.Button2, "上のバーで選んだ項目のみ初期化します。")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'AllClearBtn
        '
        Me.AllClearBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllClearBtn.Location = New System.Drawing.Point(4, 52)
        Me.AllClearBtn.Name = "AllClearBtn"
        Me.AllClearBtn.Size = New System.Drawing.Size(75, 23)
        Me.AllClearBtn.TabIndex = 2
        Me.AllClearBtn.Text = "All Clear"
        Me.ToolTip_Shimei.SetToolTip(Me.AllClearBtn, "全ての入力項目を初期化します。")
        Me.AllClearBtn.UseVisualStyleBackColor = True
        '
        'Gak_Nin
        '
        Me.Gak_Nin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gak_Nin.AutoSize = True
        Me.Gak_Nin.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Gak_Nin.Location = New System.Drawing.Point(715, 47)
        Me.Gak_Nin.Name = "Gak_Nin"
        Me.Gak_Nin.Size = New System.Drawing.Size(110, 24)
        Me.Gak_Nin.TabIndex = 4
        Me.Gak_Nin.Text = "低学年用"
        Me.ToolTip_Shimei.SetToolTip(Me.Gak_Nin, "ダブルクリックで切り替えることができます。")
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ProgressBar.Location = New System.Drawing.Point(937, 33)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(153, 13)
        Me.ProgressBar.TabIndex = 6
        '
        'Data_Save
        '
        Me.Data_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Data_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Data_Save.Location = New System.Drawing.Point(1016, 47)
        Me.Data_Save.Name = "Data_Save"
        Me.Data_Save.Size = New System.Drawing.Size(75, 23)
        Me.Data_Save.TabIndex = 8
        Me.Data_Save.Text = "書き出し"
        Me.ToolTip_Shimei.SetToolTip(Me.Data_Save, "変更した内容を書き出します。")
        Me.Data_Save.UseVisualStyleBackColor = True
        '
        'Data_Load
        '
        Me.Data_Load.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Data_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Data_Load.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Data_Load.Location = New System.Drawing.Point(937, 47)
        Me.Data_Load.Name = "Data_Load"
        Me.Data_Load.Size = New System.Drawing.Size(75, 23)
        Me.Data_Load.TabIndex = 7
        Me.Data_Load.Text = "読み込み"
        Me.ToolTip_Shimei.SetToolTip(Me.Data_Load, "Excelデータから読み込みます。")
        Me.Data_Load.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.編集ToolStripMenuItem, Me.表示ToolStripMenuItem, Me.ツールToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1094, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_Kirikae, Me.ToolStripMenu_Open, Me.ToolStripMenu_Save, Me.ToolStripSeparator2, Me.ToolStripMenu_Exit})
        Me.ファイルToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        'ToolStripMenu_Kirikae
        '
        Me.ToolStripMenu_Kirikae.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_KirikaeTeigaku1, Me.ToolStripMenu_KirikaeTeigaku2, Me.ToolStripMenu_KirikaeChugaku3, Me.ToolStripMenu_KirikaeChugaku4, Me.ToolStripMenu_KirikaeKougaku5, Me.ToolStripMenu_KirikaeKougaku6})
        Me.ToolStripMenu_Kirikae.Name = "ToolStripMenu_Kirikae"
        Me.ToolStripMenu_Kirikae.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenu_Kirikae.Text = "学年設定切替"
        '
        'ToolStripMenu_KirikaeTeigaku1
        '
        Me.ToolStripMenu_KirikaeTeigaku1.Name = "ToolStripMenu_KirikaeTeigaku1"
        Me.ToolStripMenu_KirikaeTeigaku1.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenu_KirikaeTeigaku1.Text = "1年生"
        '
        'ToolStripMenu_KirikaeTeigaku2
        '
        Me.ToolStripMenu_KirikaeTeigaku2.Name = "ToolStripMenu_KirikaeTeigaku2"
        Me.ToolStripMenu_KirikaeTeigaku2.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenu_KirikaeTeigaku2.Text = "2年生"
        '
        'ToolStripMenu_KirikaeChugaku3
        '
        Me.ToolStripMenu_KirikaeChugaku3.Name = "ToolStripMenu_KirikaeChugaku3"
        Me.ToolStripMenu_KirikaeChugaku3.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenu_KirikaeChugaku3.Text = "3年生"
        '
        'ToolStripMenu_KirikaeChugaku4
        '
        Me.ToolStripMenu_KirikaeChugaku4.Name = "ToolStripMenu_KirikaeChugaku4"
        Me.ToolStripMenu_KirikaeChugaku4.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenu_KirikaeChugaku4.Text = "4年生"
        '
        'ToolStripMenu_KirikaeKougaku5
        '
        Me.ToolStripMenu_KirikaeKougaku5.Name = "ToolStripMenu_KirikaeKougaku5"
        Me.ToolStripMenu_KirikaeKougaku5.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenu_KirikaeKougaku5.Text = "5年生"
        '
        'ToolStripMenu_KirikaeKougaku6
        '
        Me.ToolStripMenu_KirikaeKougaku6.Name = "ToolStripMenu_KirikaeKougaku6"
        Me.ToolStripMenu_KirikaeKougaku6.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenu_KirikaeKougaku6.Text = "6年生"
        '
        'ToolStripMenu_Open
        '
        Me.ToolStripMenu_Open.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_Zenki, Me.ToolStripMenu_Kouki})
        Me.ToolStripMenu_Open.Name = "ToolStripMenu_Open"
        Me.ToolStripMenu_Open.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenu_Open.Text = "開く"
        '
        'ToolStripMenu_Zenki
        '
        Me.ToolStripMenu_Zenki.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_ZenkiTeigaku, Me.ToolStripMenu_ZenkiTyugaku3, Me.ToolStripMenu_ZenkiTyugaku4, Me.ToolStripMenu_ZenkiKougaku})
        Me.ToolStripMenu_Zenki.Name = "ToolStripMenu_Zenki"
        Me.ToolStripMenu_Zenki.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenu_Zenki.Text = "前期"
        '
        'ToolStripMenu_ZenkiTeigaku
        '
        Me.ToolStripMenu_ZenkiTeigaku.Name = "ToolStripMenu_ZenkiTeigaku"
        Me.ToolStripMenu_ZenkiTeigaku.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_ZenkiTeigaku.Text = "低学年"
        '
        'ToolStripMenu_ZenkiTyugaku3
        '
        Me.ToolStripMenu_ZenkiTyugaku3.Name = "ToolStripMenu_ZenkiTyugaku3"
        Me.ToolStripMenu_ZenkiTyugaku3.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_ZenkiTyugaku3.Text = "３年生"
        '
        'ToolStripMenu_ZenkiTyugaku4
        '
        Me.ToolStripMenu_ZenkiTyugaku4.Name = "ToolStripMenu_ZenkiTyugaku4"
        Me.ToolStripMenu_ZenkiTyugaku4.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_ZenkiTyugaku4.Text = "４年生"
        '
        'ToolStripMenu_ZenkiKougaku
        '
        Me.ToolStripMenu_ZenkiKougaku.Name = "ToolStripMenu_ZenkiKougaku"
        Me.ToolStripMenu_ZenkiKougaku.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_ZenkiKougaku.Text = "高学年"
        '
        'ToolStripMenu_Kouki
        '
        Me.ToolStripMenu_Kouki.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_KoukiTeigaku, Me.ToolStripMenu_KoukiChugaku3, Me.ToolStripMenu_KoukiChugaku4, Me.ToolStripMenu_KoukiKougaku})
        Me.ToolStripMenu_Kouki.Name = "ToolStripMenu_Kouki"
        Me.ToolStripMenu_Kouki.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenu_Kouki.Text = "後期"
        '
        'ToolStripMenu_KoukiTeigaku
        '
        Me.ToolStripMenu_KoukiTeigaku.Name = "ToolStripMenu_KoukiTeigaku"
        Me.ToolStripMenu_KoukiTeigaku.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_KoukiTeigaku.Text = "低学年"
        '
        'ToolStripMenu_KoukiChugaku3
        '
        Me.ToolStripMenu_KoukiChugaku3.Name = "ToolStripMenu_KoukiChugaku3"
        Me.ToolStripMenu_KoukiChugaku3.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_KoukiChugaku3.Text = "３年生"
        '
        'ToolStripMenu_KoukiChugaku4
        '
        Me.ToolStripMenu_KoukiChugaku4.Name = "ToolStripMenu_KoukiChugaku4"
        Me.ToolStripMenu_KoukiChugaku4.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_KoukiChugaku4.Text = "４年生"
        '
        'ToolStripMenu_KoukiKougaku
        '
        Me.ToolStripMenu_KoukiKougaku.Name = "ToolStripMenu_KoukiKougaku"
        Me.ToolStripMenu_KoukiKougaku.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenu_KoukiKougaku.Text = "高学年"
        '
        'ToolStripMenu_Save
        '
        Me.ToolStripMenu_Save.Name = "ToolStripMenu_Save"
        Me.ToolStripMenu_Save.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenu_Save.Text = "保存"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenu_Exit
        '
        Me.ToolStripMenu_Exit.Name = "ToolStripMenu_Exit"
        Me.ToolStripMenu_Exit.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenu_Exit.Text = "終了"
        '
        '編集ToolStripMenuItem
        '
        Me.編集ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_AllClear})
        Me.編集ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.編集ToolStripMenuItem.Name = "編集ToolStripMenuItem"
        Me.編集ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Me.編集ToolStripMenuItem.Text = "編集"
        '
        'ToolStripMenu_AllClear
        '
        Me.ToolStripMenu_AllClear.Name = "ToolStripMenu_AllClear"
        Me.ToolStripMenu_AllClear.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenu_AllClear.Text = "All Clear"
        '
        '表示ToolStripMenuItem
        '
        Me.表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcelVisibleToolStripMenuItem})
        Me.表示ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.表示ToolStripMenuItem.Name = "表示ToolStripMenuItem"
        Me.表示ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Me.表示ToolStripMenuItem.Text = "表示"
    End Sub


End Class
