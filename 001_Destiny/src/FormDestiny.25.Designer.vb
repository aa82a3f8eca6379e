Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

#Region " Windows  "

    Friend WithEvents LabelYearJornAge13 As Label
    Friend WithEvents LabelYearJornAge12 As Label
    Friend WithEvents LabelYearJornAge11 As Label
    Friend WithEvents LabelYearJornAge10 As Label
    Friend WithEvents LabelYearJornAge9 As Label
    Friend WithEvents LabelYearJornAge8 As Label
    Friend WithEvents LabelYearJornAge7 As Label
    Friend WithEvents LabelYearJornAge6 As Label
    Friend WithEvents LabelYearJornAge5 As Label
    Friend WithEvents LabelYearJornAge4 As Label
    Friend WithEvents LabelYearJornAge3 As Label
    Friend WithEvents LabelYearJornAge2 As Label
    Friend WithEvents LabelYearJornAge1 As Label
    Friend WithEvents LabelShowLNJorn As Label
    Friend WithEvents LabelShowErayyyy As Label
    Friend WithEvents LabelShowYearJorn As Label
    Friend WithEvents LabelShowAgeJorn As Label
    Friend WithEvents LabelShowWaiJorn As Label
    Friend WithEvents LabelProgrammer1 As Label
    Friend WithEvents PictureBoxAllRasriYearJornLang50 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang40 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang49 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang39 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang48 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang38 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang47 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang37 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang46 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang36 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang45 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang35 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang44 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang34 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang43 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang33 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang42 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang32 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang41 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang31 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang30 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang20 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang29 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang19 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang28 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang18 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang27 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang17 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang26 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang16 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang25 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang15 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang24 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang14 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang23 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang13 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang22 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang12 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang21 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang11 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang10 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornBon10 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang9 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornBon9 As PictureBox
    Friend WithEvents PictureBoxAllRasriYearJornLang8 As PictureBox
#End Region

End Class
