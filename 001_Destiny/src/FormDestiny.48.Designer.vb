Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    Private WithEvents LineShapeMemo1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShapeMemo5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShapeMemo2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShapeMemo3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShapeMemo4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBoxCabChing As System.Windows.Forms.PictureBox
    Friend WithEvents LabelConstellation As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationMonthJorn As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationYearJorn As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationWaiJorn As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationYY As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationMM As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationDD As System.Windows.Forms.Label
    Friend WithEvents LabelConstellationTT As System.Windows.Forms.Label
    Friend WithEvents PanelLine2 As System.Windows.Forms.Panel
    Friend WithEvents PanelLineKhwy As System.Windows.Forms.Panel
    Friend WithEvents LabelCabChing As System.Windows.Forms.Label
    Friend WithEvents LabelCabYiThiSwy2 As System.Windows.Forms.Label
    Friend WithEvents LabelCabYiThiSwy1 As System.Windows.Forms.Label
    Friend WithEvents LabelRadioCalcPower As System.Windows.Forms.Label
    Friend WithEvents RadioButtonCalcRowPower7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCalcRowPower4 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelCountElements As System.Windows.Forms.Panel
    Friend WithEvents TabPageQimenDunjia As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowserQimenDunjia As System.Windows.Forms.WebBrowser
    Friend WithEvents PanelQimenDunJia As System.Windows.Forms.Panel
    Friend WithEvents ButtonPrintImageQimenDunjia As System.Windows.Forms.Button
    Friend WithEvents PanelWebBrowserQimenDunjia As System.Windows.Forms.Panel
    Friend WithEvents ButtonQmZoomin As System.Windows.Forms.Button
    Friend WithEvents ButtonQmZoomout As System.Windows.Forms.Button
    Friend WithEvents ButtonDestinyOnline As System.Windows.Forms.Button
    Friend WithEvents ButtonQimenOnline As System.Windows.Forms.Button
End Class
