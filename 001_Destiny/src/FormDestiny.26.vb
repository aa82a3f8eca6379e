' Declares a share of FormDestiny's control fields: memo labels with paired picture boxes, buttons
' whose names pair PrintImage with a page or section, a timer, numeric up-downs for an event year
' and month with their labels, and Visual Basic PowerPacks line, oval and rectangle shapes. Every
' field is WithEvents, so any method of the class whose Handles clause names one is connected to
' whatever object that field currently holds, and assigning a new object to the field moves those
' handlers to it.
Imports System.Globalization.DaylightTime
Imports System.Threading
Imports Destiny.Constants
Imports Destiny.Utils
Imports System.Drawing.Text
Imports System.Security.Cryptography

Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Memo items are laid out as a Label plus PictureBoxes with names ending in Bon and Lang; the
    ''' same Bon/Lang naming recurs in the event labels and the PictureBoxNearRaSriPT pair.
    ''' </summary>
    Friend WithEvents LabelMemoYY As System.Windows.Forms.Label
    Friend WithEvents LabelMemoMM As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMemoYYLang As System.Windows.Forms.PictureBox
    Friend WithEvents LabelMemoLS As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMemoLNBon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMemoLSLang As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMemoPTBon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMemoPTLang As System.Windows.Forms.PictureBox
    Friend WithEvents LabelMemoPT As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMemoLSBon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMemoLNLang As System.Windows.Forms.PictureBox
    Friend WithEvents LabelMemoLN As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMemoMonthJornBon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMemoMonthJornLang As System.Windows.Forms.PictureBox
    Friend WithEvents LabelMemoMonthJorn As System.Windows.Forms.Label
    Friend WithEvents ButtonPrintImageDestiny As System.Windows.Forms.Button
    Friend WithEvents PictureBoxSavePrintImage As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can read and change
    ''' these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents TimerSavePrintImageDestiny As System.Windows.Forms.Timer
    ''' <summary>
    ''' Each print-image button is its own field, so one handler can list several of them in a
    ''' single Handles clause or each can have its own.
    ''' </summary>
    Friend WithEvents ButtonPrintImageKalang5Thatu As Button
    Friend WithEvents ButtonPrintImageWikheraahDwngBeuxngtn As Button
    Friend WithEvents ButtonPrintImageKenthHoraSastrTable As Button
    Friend WithEvents ButtonPrintImageKenthHoraSastrList As Button
    Friend WithEvents ButtonPrintImageCheiyngSae As Button
    Friend WithEvents ButtonPrintImageKhwamHmayKhxngThatu As Button
    Friend WithEvents ButtonPrintImageNabXim_Khwy As Button
    Friend WithEvents ButtonPrintImageMemo As Button
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so code reading the chosen year or month must convert it;
    ''' Minimum and Maximum limit what the user can enter.
    ''' </summary>
    Friend WithEvents NumericUpDownYearEvent As NumericUpDown
    Friend WithEvents LabelEventRasriLNJornLang As Label
    Friend WithEvents LabelEventRasriLNJornBon As Label
    Friend WithEvents LabelEventRasriYYJornLang As Label
    Friend WithEvents LabelEventRasriYYJornBon As Label
    Friend WithEvents LabelEventYear As Label
    Friend WithEvents LabelEventRasriMMJornLang As Label
    Friend WithEvents LabelEventRasriMMJornBon As Label
    Friend WithEvents LabelEvent2 As Label
    Friend WithEvents NumericUpDownMonthEvent As NumericUpDown
    Friend WithEvents PictureBoxNearRaSriPTLang As PictureBox
    Friend WithEvents PictureBoxNearRaSriPTBon As PictureBox
    Friend WithEvents LabelBreath2 As Label
    Friend WithEvents LabelBreath1 As Label
    ''' <summary>
    ''' PowerPacks shapes are Private, unlike the Friend controls above, so only FormDestiny's own
    ''' code can reach them; they are drawn inside a ShapeContainer.
    ''' </summary>
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents OvalShapeFarFastival As Microsoft.VisualBasic.PowerPacks.OvalShape
    Private WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' These rectangles are separate numbered fields with no array over them, so code must name
    ''' each one to change it.
    ''' </summary>
    Private WithEvents RectangleShapeRaSriWaiJornBon1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShapeRaSriWaiJornBon3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
