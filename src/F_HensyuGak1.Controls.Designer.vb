Partial Class F_HensyuGak1
    Inherits TsutiSubForm

    Friend WithEvents pnlGakusyuYosu As System.Windows.Forms.Panel
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lblTitleGakusyu As System.Windows.Forms.Label
    Friend WithEvents cmbGakNen As ComControl.ComClassicComboBox
    Friend WithEvents cmbGakGaki As ComControl.ComClassicComboBox
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents btnGakKyokaNarabi As ComControl.ComButtonStandard
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSubject1 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject2 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject3 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject4 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject5 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject6 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject7 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject8 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject9 As ComControl.ComButtonStandard
    Friend WithEvents btnSubject10 As ComControl.ComButtonStandard
    Friend WithEvents pnlGakZengaki As System.Windows.Forms.Panel
    Friend WithEvents btnGakZengaki As ComControl.ComButtonStandard
    Friend WithEvents btnGakExSave As ComControl.ComButtonStandard
    Friend WithEvents btnDefault As ComControl.ComButtonStandard
    Friend WithEvents btnGakDefault As ComControl.ComButtonStandard
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    Friend WithEvents sprGakusyu As ComSpread.ComSpread
    Friend WithEvents sprGakusyu_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chkGakSubjectHyoji As TsutiCheckBox
    Friend WithEvents chkGakKantenHyoji As TsutiCheckBox
    Friend WithEvents chkGakHyokaHyoji As TsutiCheckBox
    Friend WithEvents btnUp As ComControl.ComButtonStandard
    Friend WithEvents btnDown As ComControl.ComButtonStandard
    Friend WithEvents pnlRed As System.Windows.Forms.Panel
    Friend WithEvents pnlYellow As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRowAll As ComControl.ComButtonStandard
    Friend WithEvents btnRowChk As ComControl.ComButtonStandard
    Friend WithEvents pnlGakTitle As System.Windows.Forms.Panel
    Friend WithEvents lblHyoGakunenKumiTitle As System.Windows.Forms.Label
    Friend WithEvents lblHyoGakunenKumiTitleFontSizeUnit As System.Windows.Forms.Label
    Friend WithEvents txtGakTitleFontSize As TsutiFontSize
    Friend WithEvents lblHyoGakunenKumiTitleFontSize As System.Windows.Forms.Label
    Friend WithEvents txtGakTitle As TsutiTextString
    Friend WithEvents pnlGakTitleAll As System.Windows.Forms.Panel
    Friend WithEvents chkGakTitle As TsutiCheckBox
    Friend WithEvents gpbGakHyojiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents chkGakHyojiKomoku As TsutiCheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlGakSubject As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
