Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDestiny))
        CType(Me.PictureBoxCheiyngSaeThanYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriYearJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriMonthJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBthBathPhphWaiJorn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriWaiJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriWaiJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriMonthJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRasriYearJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageKhwamHmayKhxngThatu.SuspendLayout()
        Me.PanelKhwamHmayKhxngThatu.SuspendLayout()
        CType(Me.PictureBoxTheiyngXuy3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHuman, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTheiyngXuy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTheiyngXuy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayYYBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayMMBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayDDBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayTTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayPTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayLNBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayLSBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayYYLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayLNLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayPTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayYearJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayLSLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayLNJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayWaiJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayMonthJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayWaiJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayYearJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayLNJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSiKabRangKayMonthJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRlakKenthPheimTeim.SuspendLayout()
        Me.PanelNabXim_Khwy.SuspendLayout()
        CType(Me.PictureBoxCabChing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriYearJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyMonthJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyTTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriMonthJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriWaiJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyYearJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriYYBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyDDBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyWaiJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriMonthJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyWaiJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriMMBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyMMBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyYearJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriYearJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyYYLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriDDBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyYYBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyMonthJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriWaiJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriTTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementWaiJorn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementMonthJorn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKhwyDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimRasriYYLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNabXimElementYearJorn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMemo.SuspendLayout()
        Me.PanelControlMemo2.SuspendLayout()
        Me.PanelControlMemo1.SuspendLayout()
        CType(Me.NumericUpDownMonthEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownYearEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoMonthJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoMonthJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoLNBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoLSLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoPTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoPTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoLSBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoLNLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoYearJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoLNJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoWaiJornBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoYYBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoLNJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoMMBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoYearJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoDDBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoWaiJornLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoTTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMemoYYLang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMainDestinyDisplay.SuspendLayout()
        Me.PanelDestinyDisplay8.SuspendLayout()
        Me.PanelDestinyDisplay7.SuspendLayout()
        CType(Me.PictureBoxDestinyDisplay7Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAllRasriYearJornLang17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinyDisplay6.SuspendLayout()
        CType(Me.PictureBoxDestinyDisplay6Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDayJornLang31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinyDisplay5.SuspendLayout()
        CType(Me.PictureBoxDestinyDisplay5Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMonthJornLang11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinyDisplay4.SuspendLayout()
        CType(Me.PictureBoxDestinyDisplay4Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornLang11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriLNJornBon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriYearJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinyDisplay3.SuspendLayout()
        CType(Me.PictureBoxShowRasriLuk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxShowRasriKhumKhlang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDestinyDisplay3Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphRaSriWaiJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornBon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRaSriWaiJornLang5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinyDisplay2.SuspendLayout()
        CType(Me.PictureBoxNearRaSriPTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNearRaSriPTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxChngYYMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDestinyDisplay2Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxChngDDTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxChngMMDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriLSBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMaleFemale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasibnfaengnirasrilang11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphYY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriLSBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriPTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPhphTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriLNBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriYYLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriTTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriYYBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriDDBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriMMBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriMMBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriYYBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriLSLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriDDBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriPTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriLNLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriTTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriTTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriLNLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriDDLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriLNBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriMMLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriPTLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxElementRasriYYLang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriPTBon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRasriLSLang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDestinyDisplay1.SuspendLayout()
        CType(Me.PictureBoxSavePrintImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDestinyDisplay1Close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePrint.SuspendLayout()
        Me.PanelPrint.SuspendLayout()
        CType(Me.PictureBox_Print, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageOptions.SuspendLayout()
        Me.PanelOptions.SuspendLayout()
        Me.GroupBoxCustomizeControl.SuspendLayout()
        Me.PanelOptionPrintAnalyze.SuspendLayout()
        Me.PanelTabControlMainDestinyDisplayOpenTab.SuspendLayout()
        Me.PanelSetLayout.SuspendLayout()
        Me.PanelSetDisplay.SuspendLayout()
        Me.PanelSetQuickPrint.SuspendLayout()
        Me.PanelSetInputMode.SuspendLayout()
        CType(Me.PictureBoxListViewNameView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelName.SuspendLayout()
        Me.PanelNameBottom.SuspendLayout()
        Me.PanelNameTop.SuspendLayout()
        Me.PanelTextBoxSearchName.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelLogo
        '
        Me.PanelLogo.Controls.Add(Me.PanelLogoLine)
        Me.PanelLogo.Controls.Add(Me.LabelLogo2)
        Me.PanelLogo.Controls.Add(Me.LabelLogo1)
        Me.PanelLogo.Controls.Add(Me.PictureBoxLogo)
        Me.PanelLogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelLogo.Location = New System.Drawing.Point(0, 0)
        Me.PanelLogo.Name = "PanelLogo"
        Me.PanelLogo.Size = New System.Drawing.Size(1201, 20)
        Me.PanelLogo.TabIndex = 0
        '
        'PanelLogoLine
        '
        Me.PanelLogoLine.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelLogoLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelLogoLine.Location = New System.Drawing.Point(0, 19)
        Me.PanelLogoLine.Name = "PanelLogoLine"
        Me.PanelLogoLine.Size = New System.Drawing.Size(1201, 1)
        Me.PanelLogoLine.TabIndex = 3
        '
        'LabelLogo2
        '
        Me.LabelLogo2.AutoSize = True
        Me.LabelLogo2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLogo2.ForeColor = System.Drawing.Color.Blue
        Me.LabelLogo2.Location = New System.Drawing.Point(98, 47)
        Me.LabelLogo2.Name = "LabelLogo2"
        Me.LabelLogo2.Size = New System.Drawing.Size(327, 23)
        Me.LabelLogo2.TabIndex = 2
        Me.LabelLogo2.Text = "EXAMPLE STARGAZERS GUILD"
        '
        'LabelLogo1
        '
        Me.LabelLogo1.AutoSize = True
        Me.LabelLogo1.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLogo1.ForeColor = System.Drawing.Color.Red
        Me.LabelLogo1.Location = New System.Drawing.Point(95, 8)
        Me.LabelLogo1.Name = "LabelLogo1"
        Me.LabelLogo1.Size = New System.Drawing.Size(314, 39)
        Me.LabelLogo1.TabIndex = 1
        Me.LabelLogo1.Text = "สมาคมตัวอย่าง"
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Image = CType(resources.GetObject("PictureBoxLogo.Image"), System.Drawing.Image)
        Me.PictureBoxLogo.Location = New System.Drawing.Point(4, 0)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(82, 82)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxLogo.TabIndex = 0
        Me.PictureBoxLogo.TabStop = False
        '
        'PanelInputMode
        '
        Me.PanelInputMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelInputMode.Controls.Add(Me.LabelClassicMode)
        Me.PanelInputMode.Controls.Add(Me.LabelInputMode2)
        Me.PanelInputMode.Controls.Add(Me.LabelRichMode)
        Me.PanelInputMode.Controls.Add(Me.LabelInputMode1)
        Me.PanelInputMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelInputMode.Location = New System.Drawing.Point(0, 20)
        Me.PanelInputMode.Name = "PanelInputMode"
        Me.PanelInputMode.Size = New System.Drawing.Size(1201, 10)
        Me.PanelInputMode.TabIndex = 1
        '
        'LabelClassicMode
        '
        Me.LabelClassicMode.AutoSize = True
        Me.LabelClassicMode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelClassicMode.ForeColor = System.Drawing.Color.White
        Me.LabelClassicMode.Location = New System.Drawing.Point(215, 3)
        Me.LabelClassicMode.Name = "LabelClassicMode"
        Me.LabelClassicMode.Size = New System.Drawing.Size(113, 19)
        Me.LabelClassicMode.TabIndex = 3
        Me.LabelClassicMode.Text = "Classic Mode"
        '
        'LabelInputMode2
        '
        Me.LabelInputMode2.AutoSize = True
        Me.LabelInputMode2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelInputMode2.ForeColor = System.Drawing.Color.White
        Me.LabelInputMode2.Location = New System.Drawing.Point(190, 3)
        Me.LabelInputMode2.Name = "LabelInputMode2"
        Me.LabelInputMode2.Size = New System.Drawing.Size(19, 19)
        Me.LabelInputMode2.TabIndex = 2
        Me.LabelInputMode2.Text = "|"
        '
        'LabelRichMode
        '
        Me.LabelRichMode.AutoSize = True
        Me.LabelRichMode.ForeColor = System.Drawing.Color.White
        Me.LabelRichMode.Location = New System.Drawing.Point(102, 3)
        Me.LabelRichMode.Name = "LabelRichMode"
        Me.LabelRichMode.Size = New System.Drawing.Size(82, 19)
        Me.LabelRichMode.TabIndex = 1
        Me.LabelRichMode.Text = "Rich Mode"
        '
        'LabelInputMode1
        '
        Me.LabelInputMode1.AutoSize = True
        Me.LabelInputMode1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelInputMode1.ForeColor = System.Drawing.Color.White
        Me.LabelInputMode1.Location = New System.Drawing.Point(3, 3)
        Me.LabelInputMode1.Name = "LabelInputMode1"
        Me.LabelInputMode1.Size = New System.Drawing.Size(93, 19)
        Me.LabelInputMode1.TabIndex = 0
        Me.LabelInputMode1.Text = "ผูกดวงจีน :"
        '
        'PanelInput
        '
        Me.PanelInput.Controls.Add(Me.PanelControlInput)
        Me.PanelInput.Controls.Add(Me.PanelLineInput)
        Me.PanelInput.Controls.Add(Me.PanelRichMode)
        Me.PanelInput.Controls.Add(Me.PanelClassicMode)
        Me.PanelInput.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelInput.Location = New System.Drawing.Point(0, 30)
        Me.PanelInput.Name = "PanelInput"
        Me.PanelInput.Size = New System.Drawing.Size(1201, 912)
        Me.PanelInput.TabIndex = 2
        '
        'PanelControlInput
        '
        Me.PanelControlInput.Controls.Add(Me.ButtonClose)
        Me.PanelControlInput.Controls.Add(Me.PanelCountElements)
        Me.PanelControlInput.Controls.Add(Me.LabelRadioCalcPower)
        Me.PanelControlInput.Controls.Add(Me.LabelRadioButtonDisplay)
        Me.PanelControlInput.Controls.Add(Me.PictureBoxLeaHeaPhak)
        Me.PanelControlInput.Controls.Add(Me.LabelProgrammer)
        Me.PanelControlInput.Controls.Add(Me.PictureBoxCopyRight)
        Me.PanelControlInput.Controls.Add(Me.LabelLicense)
        Me.PanelControlInput.Controls.Add(Me.RadioButtonDisplay2)
        Me.PanelControlInput.Controls.Add(Me.RadioButtonDisplay1)
        Me.PanelControlInput.Controls.Add(Me.LabelInputRemark)
        Me.PanelControlInput.Controls.Add(Me.ButtonToHoroscope)
        Me.PanelControlInput.Controls.Add(Me.ComboBoxDisplayFont)
        Me.PanelControlInput.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControlInput.Location = New System.Drawing.Point(0, 761)
        Me.PanelControlInput.Name = "PanelControlInput"
        Me.PanelControlInput.Size = New System.Drawing.Size(1201, 170)
        Me.PanelControlInput.TabIndex = 3
        '
        'ButtonClose
        '
        Me.ButtonClose.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.Black
        Me.ButtonClose.Location = New System.Drawing.Point(212, 40)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(213, 53)
        Me.ButtonClose.TabIndex = 3
        Me.ButtonClose.Text = "ออกโปรแกรม"
        Me.ToolTipDestiny.SetToolTip(Me.ButtonClose, "Close")
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'PanelCountElements
        '
        Me.PanelCountElements.Controls.Add(Me.RadioButtonCalcRowPower4)
        Me.PanelCountElements.Controls.Add(Me.RadioButtonCalcRowPower7)
        Me.PanelCountElements.Location = New System.Drawing.Point(299, 19)
        Me.PanelCountElements.Name = "PanelCountElements"
        Me.PanelCountElements.Size = New System.Drawing.Size(136, 31)
        Me.PanelCountElements.TabIndex = 16
        '
        'RadioButtonCalcRowPower4
        '
        Me.RadioButtonCalcRowPower4.AutoSize = True
        Me.RadioButtonCalcRowPower4.Checked = True
        Me.RadioButtonCalcRowPower4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RadioButtonCalcRowPower4.Location = New System.Drawing.Point(5, 2)
        Me.RadioButtonCalcRowPower4.Name = "RadioButtonCalcRowPower4"
        Me.RadioButtonCalcRowPower4.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonCalcRowPower4.TabIndex = 13
        Me.RadioButtonCalcRowPower4.TabStop = True
        Me.RadioButtonCalcRowPower4.Text = "4 หลัก"
        Me.RadioButtonCalcRowPower4.UseVisualStyleBackColor = True
        '
        'RadioButtonCalcRowPower7
        '
        Me.RadioButtonCalcRowPower7.AutoSize = True
        Me.RadioButtonCalcRowPower7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RadioButtonCalcRowPower7.Location = New System.Drawing.Point(77, 2)
        Me.RadioButtonCalcRowPower7.Name = "RadioButtonCalcRowPower7"
        Me.RadioButtonCalcRowPower7.Size = New System.Drawing.Size(57, 17)
        Me.RadioButtonCalcRowPower7.TabIndex = 14
        Me.RadioButtonCalcRowPower7.Text = "7 หลัก"
        Me.RadioButtonCalcRowPower7.UseVisualStyleBackColor = True
        '
        'LabelRadioCalcPower
        '
        Me.LabelRadioCalcPower.AutoSize = True
        Me.LabelRadioCalcPower.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRadioCalcPower.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRadioCalcPower.Location = New System.Drawing.Point(212, 22)
        Me.LabelRadioCalcPower.Name = "LabelRadioCalcPower"
        Me.LabelRadioCalcPower.Size = New System.Drawing.Size(88, 13)
        Me.LabelRadioCalcPower.TabIndex = 15
        Me.LabelRadioCalcPower.Text = "การนับกำลังธาตุ"
        '
        'LabelRadioButtonDisplay
        '
        Me.LabelRadioButtonDisplay.AutoSize = True
        Me.LabelRadioButtonDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelRadioButtonDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRadioButtonDisplay.Location = New System.Drawing.Point(212, 4)
        Me.LabelRadioButtonDisplay.Name = "LabelRadioButtonDisplay"
        Me.LabelRadioButtonDisplay.Size = New System.Drawing.Size(86, 13)
        Me.LabelRadioButtonDisplay.TabIndex = 12
        Me.LabelRadioButtonDisplay.Text = "การวาง Layout"
        '
        'PictureBoxLeaHeaPhak
        '
        Me.PictureBoxLeaHeaPhak.Image = CType(resources.GetObject("PictureBoxLeaHeaPhak.Image"), System.Drawing.Image)
        Me.PictureBoxLeaHeaPhak.Location = New System.Drawing.Point(87, 134)
        Me.PictureBoxLeaHeaPhak.Name = "PictureBoxLeaHeaPhak"
        Me.PictureBoxLeaHeaPhak.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxLeaHeaPhak.TabIndex = 11
        Me.PictureBoxLeaHeaPhak.TabStop = False
        '
        'LabelProgrammer
        '
        Me.LabelProgrammer.AutoSize = True
        Me.LabelProgrammer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelProgrammer.Location = New System.Drawing.Point(12, 135)
        Me.LabelProgrammer.Name = "LabelProgrammer"
        Me.LabelProgrammer.Size = New System.Drawing.Size(455, 13)
        Me.LabelProgrammer.TabIndex = 10
        Me.LabelProgrammer.Text = "โปรแกรมโดย        นายสมมติ ทดลองใช้ ศิษย์รุ่นที่ 27 , ที่ปรึกษา คุณตัวอย่าง สาธิตดี"
        '
        'PictureBoxCopyRight
        '
        Me.PictureBoxCopyRight.Image = CType(resources.GetObject("PictureBoxCopyRight.Image"), System.Drawing.Image)
        Me.PictureBoxCopyRight.Location = New System.Drawing.Point(80, 121)
        Me.PictureBoxCopyRight.Name = "PictureBoxCopyRight"
        Me.PictureBoxCopyRight.Size = New System.Drawing.Size(12, 10)
        Me.PictureBoxCopyRight.TabIndex = 9
        Me.PictureBoxCopyRight.TabStop = False
        '
        'LabelLicense
        '
        Me.LabelLicense.AutoSize = True
        Me.LabelLicense.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelLicense.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LabelLicense.Location = New System.Drawing.Point(12, 119)
        Me.LabelLicense.Name = "LabelLicense"
        Me.LabelLicense.Size = New System.Drawing.Size(607, 13)
        Me.LabelLicense.TabIndex = 7
        Me.LabelLicense.Text = "สงวนลิขสิทธิ์     2012 สมาคมตัวอย่าง ( stargazers.example ) โทร. 00-000-0000 อีเมล์ webmaster@stargazers.example"
        '
        'RadioButtonDisplay2
        '
        Me.RadioButtonDisplay2.AutoSize = True
        Me.RadioButtonDisplay2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RadioButtonDisplay2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonDisplay2.Location = New System.Drawing.Point(376, 2)
        Me.RadioButtonDisplay2.Name = "RadioButtonDisplay2"
        Me.RadioButtonDisplay2.Size = New System.Drawing.Size(59, 17)
        Me.RadioButtonDisplay2.TabIndex = 6
        Me.RadioButtonDisplay2.Text = "แนวตั้ง"
        Me.RadioButtonDisplay2.UseVisualStyleBackColor = True
        '
        'RadioButtonDisplay1
        '
        Me.RadioButtonDisplay1.AutoSize = True
        Me.RadioButtonDisplay1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RadioButtonDisplay1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonDisplay1.Location = New System.Drawing.Point(304, 2)
        Me.RadioButtonDisplay1.Name = "RadioButtonDisplay1"
        Me.RadioButtonDisplay1.Size = New System.Drawing.Size(66, 17)
        Me.RadioButtonDisplay1.TabIndex = 5
        Me.RadioButtonDisplay1.Text = "แนวนอน"
        Me.RadioButtonDisplay1.UseVisualStyleBackColor = True
        '
        'LabelInputRemark
        '
        Me.LabelInputRemark.AutoSize = True
        Me.LabelInputRemark.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelInputRemark.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelInputRemark.Location = New System.Drawing.Point(12, 99)
        Me.LabelInputRemark.Name = "LabelInputRemark"
        Me.LabelInputRemark.Size = New System.Drawing.Size(628, 14)
        Me.LabelInputRemark.TabIndex = 4
        Me.LabelInputRemark.Text = "เฉพาะผู้ที่เกิดก่อนปี 2484 ในเดือน ม.ค., ก.พ., มี.ค. ให้บวก พ.ศ. เพิ่มอีก 1 ปี เช" & _
            "่น เกิดปี 2480 ให้เลือกเป็นปี 2481"
        '
        'ButtonToHoroscope
        '
        Me.ButtonToHoroscope.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonToHoroscope.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonToHoroscope.Location = New System.Drawing.Point(12, 40)
        Me.ButtonToHoroscope.Name = "ButtonToHoroscope"
        Me.ButtonToHoroscope.Size = New System.Drawing.Size(194, 53)
        Me.ButtonToHoroscope.TabIndex = 2
        Me.ButtonToHoroscope.Text = "ผูกดวงจีน"
        Me.ToolTipDestiny.SetToolTip(Me.ButtonToHoroscope, "Horoscope")
        Me.ButtonToHoroscope.UseVisualStyleBackColor = True
    End Sub

End Class
