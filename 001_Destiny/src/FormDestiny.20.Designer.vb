Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelLogo As System.Windows.Forms.Panel
    Friend WithEvents LabelLogo2 As System.Windows.Forms.Label
    Friend WithEvents LabelLogo1 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PanelInputMode As System.Windows.Forms.Panel
    Friend WithEvents LabelInputMode1 As System.Windows.Forms.Label
    Friend WithEvents LabelInputMode2 As System.Windows.Forms.Label
    Friend WithEvents LabelRichMode As System.Windows.Forms.Label
    Friend WithEvents LabelClassicMode As System.Windows.Forms.Label
    Friend WithEvents PanelInput As System.Windows.Forms.Panel
    Friend WithEvents PanelClassicMode As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonName As System.Windows.Forms.Button
    Friend WithEvents ComboBoxBirthYear As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBirthMonth As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxBirthDay As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMyBirthDay As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBirthTime As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBirthTime As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBirthConception As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMyBirthConceptionUnit As System.Windows.Forms.Label
    Friend WithEvents LabelMyBirthConception As System.Windows.Forms.Label
    Friend WithEvents LabelMyGender As System.Windows.Forms.Label
    Friend WithEvents RadioButtonGenderFemale As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGenderMale As System.Windows.Forms.RadioButton
    Friend WithEvents PanelRichMode As System.Windows.Forms.Panel
    Friend WithEvents TextBoxGenderTouch As System.Windows.Forms.TextBox
    Friend WithEvents LabelGenderTouch As System.Windows.Forms.Label
    Friend WithEvents ButtonSaveTouch As System.Windows.Forms.Button
    Friend WithEvents TextBoxNameTouch As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNameTouch As System.Windows.Forms.Button
    Friend WithEvents LabelYearTouch As System.Windows.Forms.Label
    Friend WithEvents LabelMonthTouch As System.Windows.Forms.Label
    Friend WithEvents LabelDayTouch As System.Windows.Forms.Label
    Friend WithEvents LabelConceptionTouchUnit As System.Windows.Forms.Label
    Friend WithEvents LabelConceptionTouch As System.Windows.Forms.Label
    Friend WithEvents LabelTimeTouch As System.Windows.Forms.Label
    Friend WithEvents TextBoxConceptionTouch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTimeTouch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxYearTouch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMonthTouch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDayTouch As System.Windows.Forms.TextBox
    Friend WithEvents PanelControlInput As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxDisplayFont As System.Windows.Forms.ComboBox
    Friend WithEvents PanelLineInput As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonToHoroscope As System.Windows.Forms.Button
    Friend WithEvents LabelInputRemark As System.Windows.Forms.Label
    Friend WithEvents PictureBoxConceptionTouchAction As System.Windows.Forms.PictureBox

End Class
