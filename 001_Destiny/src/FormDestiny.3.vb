Partial Public Class FormDestiny
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Redraws the whole chart from texts already placed in the labels and in ComboBoxBirthYear.
	''' Every text read through CInt must be numeric when this runs. An empty or non-numeric text
	''' throws InvalidCastException and stops the redraw partway, leaving earlier boxes updated and
	''' later ones stale. The method can run again for another chart, so each highlight is cleared
	''' before it is set.
	''' </summary>
	Sub DisplayHoroscope()

        ' Image index = sign number in the label + _DisplayFontO. The offset picks which run of
        ' glyphs in ImageListO is used, so every sum in this method that adds it must land inside
        ' the list. For example, sign 3 with an offset of 12 draws image 15.
        PictureBoxRasriYYBon.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + _DisplayFontO)
        ' Each Bon box reads only its own label, so these seven lines do not depend on one
        ' another; their order decides only how far the redraw gets when one CInt throws. CInt
        ' accepts a text such as "3.0". It rounds a fractional text to the nearest whole number,
        ' with halves going to the even one. So "2.5" picks image 2 + _DisplayFontO and "3.5"
        ' picks image 4 + _DisplayFontO.
        PictureBoxRasriMMBon.Image = ImageListO.Images(CInt(LabelRaSriMMBon.Text) + _DisplayFontO)
        PictureBoxRasriDDBon.Image = ImageListO.Images(CInt(LabelRaSriDDBon.Text) + _DisplayFontO)
        PictureBoxRasriTTBon.Image = ImageListO.Images(CInt(LabelRaSriTTBon.Text) + _DisplayFontO)
        ' The indexer throws ArgumentOutOfRangeException for a sum below zero or not less than
        ' ImageListO.Images.Count, and no range test comes before it. With an offset of 12 and a
        ' list of Count images, a sign number n draws only while 0 ≤ n + 12 < Count. The same
        ' bound holds for every ImageListO line in this method that adds _DisplayFontO.
        PictureBoxRasriLNBon.Image = ImageListO.Images(CInt(LabelRaSriLNBon.Text) + _DisplayFontO)
        PictureBoxRasriPTBon.Image = ImageListO.Images(CInt(LabelRaSriPTBon.Text) + _DisplayFontO)
        ' LS is the last of the seven Bon boxes, and the Lang boxes start only after it. A Bon
        ' label that fails to convert therefore leaves all seven Lang boxes, and everything drawn
        ' after them, showing the earlier chart.
        PictureBoxRasriLSBon.Image = ImageListO.Images(CInt(LabelRaSriLSBon.Text) + _DisplayFontO)

        ' The Lang boxes use ImageListB with their own offset _DisplayFontB. The two offsets are
        ' added independently, so a change to one list's layout doesn't move the other.
        PictureBoxRasriYYLang.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + _DisplayFontB)
        ' Each Lang box is paired with the Bon box of the same suffix but reads its own Lang
        ' label, so the two systems can show different signs for one slot. Drawing a Lang label
        ' from ImageListO, or adding _DisplayFontO to it, would still run whenever the index
        ' stayed in range. It would then show a glyph from the other list's layout without any
        ' error.
        PictureBoxRasriMMLang.Image = ImageListB.Images(CInt(LabelRaSriMMLang.Text) + _DisplayFontB)
        PictureBoxRasriDDLang.Image = ImageListB.Images(CInt(LabelRaSriDDLang.Text) + _DisplayFontB)
        PictureBoxRasriTTLang.Image = ImageListB.Images(CInt(LabelRaSriTTLang.Text) + _DisplayFontB)
        PictureBoxRasriLNLang.Image = ImageListB.Images(CInt(LabelRaSriLNLang.Text) + _DisplayFontB)
        PictureBoxRasriPTLang.Image = ImageListB.Images(CInt(LabelRaSriPTLang.Text) + _DisplayFontB)
        ' LS closes the Lang row. The year, month, day and time Lang labels read here are passed
        ' again to the symbol lookups and to Element below. A non-numeric Lang label therefore
        ' throws here, before any of those lookups is reached.
        PictureBoxRasriLSLang.Image = ImageListB.Images(CInt(LabelRaSriLSLang.Text) + _DisplayFontB)

        ' Counts how many symbols the year slot needs, from 1 to 3. There is always one from
        ' Rasibnfaengnirasrilang1, plus one for each of Rasibnfaengnirasrilang2 and 3 that returns
        ' a non-empty string. The count chooses the layout in the Select Case below.
        Dim Rasibnfaengnirasri3 As Integer = 1

        ' The first symbol box is never hidden, so Rasibnfaengnirasrilang1 must return digits for
        ' every sign; an empty string would throw in CInt.
        PictureBoxRasibnfaengnirasrilang41.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang1(LabelRaSriYYLang.Text)) + _DisplayFontO)
        ' An empty result means no second symbol. The box is hidden rather than cleared, so it
        ' keeps whatever image an earlier chart gave it. Visible is set on both branches because a
        ' previous run may have left it the other way.
        If Rasibnfaengnirasrilang2(LabelRaSriYYLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang42.Visible = False
        Else
            ' The second lookup is called again here instead of its result being kept from the
            ' test above, so it must give the same text for the same sign on both calls. If it
            ' returned different texts, the box could be made visible by one answer and drawn with
            ' an image taken from the other.
            PictureBoxRasibnfaengnirasrilang42.Visible = True
            PictureBoxRasibnfaengnirasrilang42.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang2(LabelRaSriYYLang.Text)) + _DisplayFontO)
            ' The count goes up by exactly one for each non-empty extra, so after both tests it
            ' can only be 1, 2 or 3. Those are exactly the values the Select Case below handles,
            ' which is why no Case Else is needed while this holds.
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        ' The third symbol is tested on its own and adds to the same count, so the count is 1 plus
        ' the number of non-empty extras.
        If Rasibnfaengnirasrilang3(LabelRaSriYYLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang43.Visible = False
        Else
            ' Box 43 draws from ImageListO with _DisplayFontO, like boxes 41 and 42. All three
            ' symbols of the slot therefore come from one glyph run, even though the slot is fed a
            ' Lang label and the Lang sign boxes above used ImageListB.
            PictureBoxRasibnfaengnirasrilang43.Visible = True
            PictureBoxRasibnfaengnirasrilang43.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang3(LabelRaSriYYLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        ' Symbols are laid out at y = 170 around x = 311. One sits at 311. Two sit 6 px either
        ' side, at 305 and 317. Three sit 11 px apart, at 300, 311 and 322. A box not named in the
        ' chosen case keeps its previous Location.
        Select Case Rasibnfaengnirasri3
            ' Location sets each box's top-left corner, so these x values are left edges. The lone
            ' box at 311 lines up with the centre of the two- and three-box groups only while
            ' every box has the same width. Every case keeps y = 170, so only the horizontal
            ' position changes between them.
            Case 1
                PictureBoxRasibnfaengnirasrilang41.Location = New Point(311, 170)
            Case 2
                PictureBoxRasibnfaengnirasrilang41.Location = New Point(305, 170)
                PictureBoxRasibnfaengnirasrilang42.Location = New Point(317, 170)
            ' Three symbols span 300 to 322 in steps of 11 px, against 305 to 317 in a step of 12
            ' px for two. The middle of three comes back to 311, so it sits exactly where a lone
            ' symbol would.
            Case 3
                PictureBoxRasibnfaengnirasrilang41.Location = New Point(300, 170)
                PictureBoxRasibnfaengnirasrilang42.Location = New Point(311, 170)
                PictureBoxRasibnfaengnirasrilang43.Location = New Point(322, 170)
        End Select

        ' The counter must go back to 1 before each slot, or the previous slot's count would carry
        ' over and pick the wrong layout.
        Rasibnfaengnirasri3 = 1

        ' Month slot: same three lookups as the year slot, fed with the month's Lang sign.
        PictureBoxRasibnfaengnirasrilang31.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang1(LabelRaSriMMLang.Text)) + _DisplayFontO)
        ' The month slot repeats the year slot step for step, with boxes 31 to 33 and the same
        ' counter. Only the label read and the x positions differ. A change to the lookup or
        ' layout logic has to be copied by hand into all four slots to keep them alike.
        If Rasibnfaengnirasrilang2(LabelRaSriMMLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang32.Visible = False
        Else
            PictureBoxRasibnfaengnirasrilang32.Visible = True
            ' As in the year slot, the second lookup is made twice for the month sign, once for
            ' the empty test and once for the index, and the two calls must agree.
            PictureBoxRasibnfaengnirasrilang32.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang2(LabelRaSriMMLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        If Rasibnfaengnirasrilang3(LabelRaSriMMLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang33.Visible = False
        Else
            PictureBoxRasibnfaengnirasrilang33.Visible = True
            PictureBoxRasibnfaengnirasrilang33.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang3(LabelRaSriMMLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        ' Same layout rule as the year slot, centred on x = 266. The four slots' centres step by
        ' 45 px: 311, 266, 221, 176. Moving one slot means shifting all three of its positions by
        ' the same amount.
        Select Case Rasibnfaengnirasri3
            ' Each position is the year slot's value minus 45. One symbol: 311 − 45 = 266. Two:
            ' 305 − 45 = 260 and 317 − 45 = 272. Three: 300 − 45 = 255, then 266, then 322 − 45 =
            ' 277.
            Case 1
                PictureBoxRasibnfaengnirasrilang31.Location = New Point(266, 170)
            Case 2
                PictureBoxRasibnfaengnirasrilang31.Location = New Point(260, 170)
                PictureBoxRasibnfaengnirasrilang32.Location = New Point(272, 170)
            Case 3
                PictureBoxRasibnfaengnirasrilang31.Location = New Point(255, 170)
                PictureBoxRasibnfaengnirasrilang32.Location = New Point(266, 170)
                PictureBoxRasibnfaengnirasrilang33.Location = New Point(277, 170)
        End Select

        ' Reset again so the day slot counts from its own required first symbol. Without it, the
        ' day count would start from the month's final value. After a month count of 2, a day with
        ' one symbol would give 2 and pick the two-box layout. After a month count of 3, a day
        ' with two extras would reach 5, which no case handles.
        Rasibnfaengnirasri3 = 1

        ' Day slot, fed with the day's Lang sign.
        PictureBoxRasibnfaengnirasrilang21.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang1(LabelRaSriDDLang.Text)) + _DisplayFontO)
        ' The day slot reads LabelRaSriDDLang and writes boxes 21 to 23. A day sign whose two
        ' extra lookups are both empty leaves 22 and 23 hidden and the count at 1, so only box 21
        ' is moved, to x = 221.
        If Rasibnfaengnirasrilang2(LabelRaSriDDLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang22.Visible = False
        Else
            PictureBoxRasibnfaengnirasrilang22.Visible = True
            PictureBoxRasibnfaengnirasrilang22.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang2(LabelRaSriDDLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        If Rasibnfaengnirasrilang3(LabelRaSriDDLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang23.Visible = False
        Else
            PictureBoxRasibnfaengnirasrilang23.Visible = True
            PictureBoxRasibnfaengnirasrilang23.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang3(LabelRaSriDDLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        ' Same layout rule, centred on x = 221.
        Select Case Rasibnfaengnirasri3
            ' These are the month slot's positions moved another 45 px left: 266 − 45 = 221, 260 −
            ' 45 = 215, 272 − 45 = 227, 255 − 45 = 210 and 277 − 45 = 232. All stay on y = 170.
            Case 1
                PictureBoxRasibnfaengnirasrilang21.Location = New Point(221, 170)
            Case 2
                PictureBoxRasibnfaengnirasrilang21.Location = New Point(215, 170)
                PictureBoxRasibnfaengnirasrilang22.Location = New Point(227, 170)
            Case 3
                PictureBoxRasibnfaengnirasrilang21.Location = New Point(210, 170)
                PictureBoxRasibnfaengnirasrilang22.Location = New Point(221, 170)
                PictureBoxRasibnfaengnirasrilang23.Location = New Point(232, 170)
        End Select

        ' Reset before the time slot for the same reason as before the month and day slots: each
        ' slot's count must start from its single required symbol.
        Rasibnfaengnirasri3 = 1

        ' Time slot, fed with the time's Lang sign.
        PictureBoxRasibnfaengnirasrilang11.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang1(LabelRaSriTTLang.Text)) + _DisplayFontO)
        ' The time slot, boxes 11 to 13, is the last of the four and sits furthest left. After its
        ' Select Case the counter is not read again, so its final value is simply left behind when
        ' the method ends.
        If Rasibnfaengnirasrilang2(LabelRaSriTTLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang12.Visible = False
        Else
            PictureBoxRasibnfaengnirasrilang12.Visible = True
            PictureBoxRasibnfaengnirasrilang12.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang2(LabelRaSriTTLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        If Rasibnfaengnirasrilang3(LabelRaSriTTLang.Text) = "" Then
            PictureBoxRasibnfaengnirasrilang13.Visible = False
        Else
            PictureBoxRasibnfaengnirasrilang13.Visible = True
            PictureBoxRasibnfaengnirasrilang13.Image = ImageListO.Images(CInt(Rasibnfaengnirasrilang3(LabelRaSriTTLang.Text)) + _DisplayFontO)
            Rasibnfaengnirasri3 = Rasibnfaengnirasri3 + 1
        End If
        ' Same layout rule, centred on x = 176.
        Select Case Rasibnfaengnirasri3
            ' Centre 176 = 221 − 45. Two symbols sit at 170 and 182, and three at 165, 176 and
            ' 187. Each is 45 px left of the day slot's matching position.
            Case 1
                PictureBoxRasibnfaengnirasrilang11.Location = New Point(176, 170)
            Case 2
                PictureBoxRasibnfaengnirasrilang11.Location = New Point(170, 170)
                PictureBoxRasibnfaengnirasrilang12.Location = New Point(182, 170)
            Case 3
                PictureBoxRasibnfaengnirasrilang11.Location = New Point(165, 170)
                PictureBoxRasibnfaengnirasrilang12.Location = New Point(176, 170)
                PictureBoxRasibnfaengnirasrilang13.Location = New Point(187, 170)
        End Select

        ' Element gets the same sign text plus "BON" or "LANG" to say which sign system the text
        ' belongs to. Its result is used directly as an ImageListElement index with no font
        ' offset, so that list holds a single glyph set.
        PictureBoxElementRasriYYBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriYYBon.Text, "BON")))
        ' Element receives the label text as it stands, not a converted number, and only its
        ' result goes through CInt here. That result is used as the index with nothing added, so
        ' it must be a numeric text inside ImageListElement's range.
        PictureBoxElementRasriMMBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriMMBon.Text, "BON")))
        PictureBoxElementRasriDDBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriDDBon.Text, "BON")))
        PictureBoxElementRasriTTBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriTTBon.Text, "BON")))
        PictureBoxElementRasriLNBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriLNBon.Text, "BON")))
        PictureBoxElementRasriPTBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriPTBon.Text, "BON")))
        PictureBoxElementRasriLSBon.Image = ImageListElement.Images(CInt(Element(LabelRaSriLSBon.Text, "BON")))

        ' The Lang element lookups read the Lang labels; passing a Bon label with "LANG", or the
        ' reverse, would give the element of a different sign.
        PictureBoxElementRasriYYLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriYYLang.Text, "LANG")))
        ' Fourteen element boxes are drawn in all, seven for each system, and every one comes from
        ' ImageListElement. Both systems therefore share one index range, and Element has to
        ' return indices inside it for "BON" and "LANG" alike.
        PictureBoxElementRasriMMLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriMMLang.Text, "LANG")))
        PictureBoxElementRasriDDLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriDDLang.Text, "LANG")))
        PictureBoxElementRasriTTLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriTTLang.Text, "LANG")))
        PictureBoxElementRasriLNLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriLNLang.Text, "LANG")))
        PictureBoxElementRasriPTLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriPTLang.Text, "LANG")))
        ' The element boxes carry no highlight, so each run simply overwrites them. The period and
        ' year rows further down also need a reset and a highlight step.
        PictureBoxElementRasriLSLang.Image = ImageListElement.Images(CInt(Element(LabelRaSriLSLang.Text, "LANG")))

        '--------------------------------------------------------

        PictureBoxRaSriWaiJornBon1.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon1.Text) + _DisplayFontO)
        ' The period rows get their normal images here. The highlight step below overwrites only
        ' the row that holds the current age, so it must stay after this block, or the normal
        ' image would replace the highlighted one.
        PictureBoxRaSriWaiJornBon2.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon2.Text) + _DisplayFontO)
        ' Row n reads LabelRaSriWaiJornBon n and draws box n, and the highlight step later reads
        ' the same label again for the same row. If a box here were pointed at another row's
        ' label, its highlighted image would show a different sign from the normal one it
        ' replaces.
        PictureBoxRaSriWaiJornBon3.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon3.Text) + _DisplayFontO)
        PictureBoxRaSriWaiJornBon4.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon4.Text) + _DisplayFontO)
        PictureBoxRaSriWaiJornBon5.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon5.Text) + _DisplayFontO)
        PictureBoxRaSriWaiJornBon6.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon6.Text) + _DisplayFontO)
        PictureBoxRaSriWaiJornBon7.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon7.Text) + _DisplayFontO)
        PictureBoxRaSriWaiJornBon8.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon8.Text) + _DisplayFontO)
        PictureBoxRaSriWaiJornBon9.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon9.Text) + _DisplayFontO)
        ' Row 10 ends the Bon period images. None of these rows has been compared with the age
        ' yet, so at this point every Bon period row shows its normal glyph from ImageListO.
        PictureBoxRaSriWaiJornBon10.Image = ImageListO.Images(CInt(LabelRaSriWaiJornBon10.Text) + _DisplayFontO)

        ' The Lang period rows use ImageListB and _DisplayFontB, like the birth Lang boxes above.
        PictureBoxRaSriWaiJornLang1.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang1.Text) + _DisplayFontB)
        ' The ten Lang period rows are drawn the same way, row n from LabelRaSriWaiJornLang n.
        ' Their labels are read again by the Lang highlight tests below, which look up ImageListHB
        ' at the same index.
        PictureBoxRaSriWaiJornLang2.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang2.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang3.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang3.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang4.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang4.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang5.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang5.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang6.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang6.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang7.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang7.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang8.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang8.Text) + _DisplayFontB)
        PictureBoxRaSriWaiJornLang9.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang9.Text) + _DisplayFontB)
        ' Row 10 ends the Lang period images. All twenty period pictures, ten per system, are now
        ' in their normal state, ready for the reset and highlight steps that follow.
        PictureBoxRaSriWaiJornLang10.Image = ImageListB.Images(CInt(LabelRaSriWaiJornLang10.Text) + _DisplayFontB)

        ' Every period label and marker is put back to its normal look before the age is tested.
        ' Without this, a row highlighted for an earlier chart would stay red and framed. New Font
        ' keeps the family and size of the label's current font and changes only the style.
        LabelStartWaiJorn.ForeColor = Color.Black
        ' Start labels go back to black and sign labels, further down, to navy, both in regular
        ' style. The highlight branches set both to red and bold. After this method runs, a period
        ' row's labels are therefore either navy and black or red.
        LabelStartWaiJorn.Font = New Font(LabelStartWaiJorn.Font, FontStyle.Regular)
        ' Bon row n is paired with label LabelStartWaiJorn suffix 10·(n−1), and Lang row n with
        ' suffix 10·(n−1)+5. The Bon and Lang rows therefore alternate down the list: Bon1, Lang1,
        ' Bon2, Lang2 and so on.
        LabelRaSriWaiJornBon1.ForeColor = Color.Navy
        ' Each row takes five statements: the start label's colour and style, the sign label's
        ' colour and style, and the row's RectangleShape frame. The frame is shown again only by a
        ' matching highlight branch.
        LabelRaSriWaiJornBon1.Font = New Font(LabelRaSriWaiJornBon1.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon1.Visible = False
        LabelStartWaiJorn5.ForeColor = Color.Black
        LabelStartWaiJorn5.Font = New Font(LabelStartWaiJorn5.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang1.ForeColor = Color.Navy
        LabelRaSriWaiJornLang1.Font = New Font(LabelRaSriWaiJornLang1.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang1.Visible = False

        ' Second pair: LabelStartWaiJorn10 and 15 go with Bon2 and Lang2, since 10·(2 − 1) = 10
        ' and 10·(2 − 1) + 5 = 15.
        LabelStartWaiJorn10.ForeColor = Color.Black
        LabelStartWaiJorn10.Font = New Font(LabelStartWaiJorn10.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon2.ForeColor = Color.Navy
        LabelRaSriWaiJornBon2.Font = New Font(LabelRaSriWaiJornBon2.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon2.Visible = False
        LabelStartWaiJorn15.ForeColor = Color.Black
        LabelStartWaiJorn15.Font = New Font(LabelStartWaiJorn15.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang2.ForeColor = Color.Navy
        LabelRaSriWaiJornLang2.Font = New Font(LabelRaSriWaiJornLang2.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang2.Visible = False

        LabelStartWaiJorn20.ForeColor = Color.Black
        LabelStartWaiJorn20.Font = New Font(LabelStartWaiJorn20.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon3.ForeColor = Color.Navy
        LabelRaSriWaiJornBon3.Font = New Font(LabelRaSriWaiJornBon3.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon3.Visible = False
        LabelStartWaiJorn25.ForeColor = Color.Black
        LabelStartWaiJorn25.Font = New Font(LabelStartWaiJorn25.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang3.ForeColor = Color.Navy
        LabelRaSriWaiJornLang3.Font = New Font(LabelRaSriWaiJornLang3.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang3.Visible = False

        LabelStartWaiJorn30.ForeColor = Color.Black
        LabelStartWaiJorn30.Font = New Font(LabelStartWaiJorn30.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon4.ForeColor = Color.Navy
        LabelRaSriWaiJornBon4.Font = New Font(LabelRaSriWaiJornBon4.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon4.Visible = False
        LabelStartWaiJorn35.ForeColor = Color.Black
        LabelStartWaiJorn35.Font = New Font(LabelStartWaiJorn35.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang4.ForeColor = Color.Navy
        LabelRaSriWaiJornLang4.Font = New Font(LabelRaSriWaiJornLang4.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang4.Visible = False

        LabelStartWaiJorn40.ForeColor = Color.Black
        LabelStartWaiJorn40.Font = New Font(LabelStartWaiJorn40.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon5.ForeColor = Color.Navy
        LabelRaSriWaiJornBon5.Font = New Font(LabelRaSriWaiJornBon5.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon5.Visible = False
        LabelStartWaiJorn45.ForeColor = Color.Black
        LabelStartWaiJorn45.Font = New Font(LabelStartWaiJorn45.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang5.ForeColor = Color.Navy
        LabelRaSriWaiJornLang5.Font = New Font(LabelRaSriWaiJornLang5.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang5.Visible = False

        ' Sixth pair: by the same rule, Bon6 goes with LabelStartWaiJorn50 (10·5) and Lang6 with
        ' LabelStartWaiJorn55 (10·5 + 5).
        LabelStartWaiJorn50.ForeColor = Color.Black
        LabelStartWaiJorn50.Font = New Font(LabelStartWaiJorn50.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon6.ForeColor = Color.Navy
        LabelRaSriWaiJornBon6.Font = New Font(LabelRaSriWaiJornBon6.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon6.Visible = False
        LabelStartWaiJorn55.ForeColor = Color.Black
        LabelStartWaiJorn55.Font = New Font(LabelStartWaiJorn55.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang6.ForeColor = Color.Navy
        LabelRaSriWaiJornLang6.Font = New Font(LabelRaSriWaiJornLang6.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang6.Visible = False

        LabelStartWaiJorn60.ForeColor = Color.Black
        LabelStartWaiJorn60.Font = New Font(LabelStartWaiJorn60.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon7.ForeColor = Color.Navy
        LabelRaSriWaiJornBon7.Font = New Font(LabelRaSriWaiJornBon7.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon7.Visible = False
        LabelStartWaiJorn65.ForeColor = Color.Black
        LabelStartWaiJorn65.Font = New Font(LabelStartWaiJorn65.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang7.ForeColor = Color.Navy
        LabelRaSriWaiJornLang7.Font = New Font(LabelRaSriWaiJornLang7.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang7.Visible = False

        LabelStartWaiJorn70.ForeColor = Color.Black
        LabelStartWaiJorn70.Font = New Font(LabelStartWaiJorn70.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon8.ForeColor = Color.Navy
        LabelRaSriWaiJornBon8.Font = New Font(LabelRaSriWaiJornBon8.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon8.Visible = False
        LabelStartWaiJorn75.ForeColor = Color.Black
        LabelStartWaiJorn75.Font = New Font(LabelStartWaiJorn75.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang8.ForeColor = Color.Navy
        LabelRaSriWaiJornLang8.Font = New Font(LabelRaSriWaiJornLang8.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang8.Visible = False

        ' Ninth pair: Bon9 with LabelStartWaiJorn80 and Lang9 with LabelStartWaiJorn85. Lang9's
        ' highlight test below ends at its own start + 5 rather than at the next start label.
        LabelStartWaiJorn80.ForeColor = Color.Black
        LabelStartWaiJorn80.Font = New Font(LabelStartWaiJorn80.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon9.ForeColor = Color.Navy
        LabelRaSriWaiJornBon9.Font = New Font(LabelRaSriWaiJornBon9.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon9.Visible = False
        LabelStartWaiJorn85.ForeColor = Color.Black
        LabelStartWaiJorn85.Font = New Font(LabelStartWaiJorn85.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang9.ForeColor = Color.Navy
        LabelRaSriWaiJornLang9.Font = New Font(LabelRaSriWaiJornLang9.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornLang9.Visible = False

        ' Last pair: Bon10 with LabelStartWaiJorn90 and Lang10 with LabelStartWaiJorn95. No start
        ' label follows 95, so the final test below works out its own upper bound.
        LabelStartWaiJorn90.ForeColor = Color.Black
        LabelStartWaiJorn90.Font = New Font(LabelStartWaiJorn90.Font, FontStyle.Regular)
        LabelRaSriWaiJornBon10.ForeColor = Color.Navy
        LabelRaSriWaiJornBon10.Font = New Font(LabelRaSriWaiJornBon10.Font, FontStyle.Regular)
        RectangleShapeRaSriWaiJornBon10.Visible = False
        LabelStartWaiJorn95.ForeColor = Color.Black
        LabelStartWaiJorn95.Font = New Font(LabelStartWaiJorn95.Font, FontStyle.Regular)
        LabelRaSriWaiJornLang10.ForeColor = Color.Navy
        LabelRaSriWaiJornLang10.Font = New Font(LabelRaSriWaiJornLang10.Font, FontStyle.Regular)
        ' This is the last line of the reset. After it, no period row is red, bold or framed,
        ' whatever the previous chart showed.
        RectangleShapeRaSriWaiJornLang10.Visible = False

        ' A period matches when its start ≤ age < the next label's start, so an age equal to a
        ' boundary belongs to the later period. For example, with starts 20 and 25, age 24 marks
        ' the first and age 25 the second. VB's And does not short-circuit, so every CInt in the
        ' condition always runs. While the starts increase down the list, at most one period
        ' matches. An age below the first start marks nothing.
        If CInt(LabelStartWaiJorn.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn5.Text) Then
            ' A match changes four things. The start label and the sign label both turn red and
            ' bold, the picture is swapped for the highlighted glyph, and the frame is shown. The
            ' reset block above undoes all four on the next run, so this branch never has to clear
            ' an earlier highlight itself.
            LabelStartWaiJorn.ForeColor = Color.Red
            LabelStartWaiJorn.Font = New Font(LabelStartWaiJorn.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon1.ForeColor = Color.Red
            LabelRaSriWaiJornBon1.Font = New Font(LabelRaSriWaiJornBon1.Font, FontStyle.Bold)
            ' The highlighted image comes from ImageListHO at the same index as the normal one.
            ' ImageListHO must therefore keep the same order and offsets as ImageListO, and
            ' ImageListHB the same as ImageListB.
            PictureBoxRaSriWaiJornBon1.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon1.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon1.Visible = True
        End If
        ' Lang periods use the same half-open test. Their bounds are the label suffixed 5 above
        ' the paired Bon start and the next Bon start.
        If CInt(LabelStartWaiJorn5.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn10.Text) Then
            ' For example, if LabelStartWaiJorn5 holds 25 and LabelStartWaiJorn10 holds 30, ages
            ' 25 to 29 mark this Lang row. Age 30 fails here and is left to the Bon2 test.
            LabelStartWaiJorn5.ForeColor = Color.Red
            LabelStartWaiJorn5.Font = New Font(LabelStartWaiJorn5.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang1.ForeColor = Color.Red
            LabelRaSriWaiJornLang1.Font = New Font(LabelRaSriWaiJornLang1.Font, FontStyle.Bold)
            ' ImageListHB at _DisplayFontB is the highlighted twin of the ImageListB draw this row
            ' received above. The two lists must hold the same sign at each index, or highlighting
            ' would change which sign the row shows.
            PictureBoxRaSriWaiJornLang1.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang1.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang1.Visible = True
        End If

        ' From here each period's upper bound is the next start label in suffix order, alternating
        ' Bon and Lang. Bon2 ends at LabelStartWaiJorn15, Lang2 at LabelStartWaiJorn20, Bon3 at
        ' LabelStartWaiJorn25, and so on down the list.
        If CInt(LabelStartWaiJorn10.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn15.Text) Then
            LabelStartWaiJorn10.ForeColor = Color.Red
            LabelStartWaiJorn10.Font = New Font(LabelStartWaiJorn10.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon2.ForeColor = Color.Red
            LabelRaSriWaiJornBon2.Font = New Font(LabelRaSriWaiJornBon2.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon2.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon2.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon2.Visible = True
        End If
        If CInt(LabelStartWaiJorn15.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn20.Text) Then
            LabelStartWaiJorn15.ForeColor = Color.Red
            LabelStartWaiJorn15.Font = New Font(LabelStartWaiJorn15.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang2.ForeColor = Color.Red
            LabelRaSriWaiJornLang2.Font = New Font(LabelRaSriWaiJornLang2.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang2.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang2.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang2.Visible = True
        End If

        ' LabelAge.Text is converted again in every test rather than once into a variable. Nothing
        ' in the method changes it between tests, so all twenty tests compare against the same
        ' age.
        If CInt(LabelStartWaiJorn20.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn25.Text) Then
            LabelStartWaiJorn20.ForeColor = Color.Red
            LabelStartWaiJorn20.Font = New Font(LabelStartWaiJorn20.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon3.ForeColor = Color.Red
            LabelRaSriWaiJornBon3.Font = New Font(LabelRaSriWaiJornBon3.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon3.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon3.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon3.Visible = True
        End If
        ' Lang3 runs from LabelStartWaiJorn25 up to LabelStartWaiJorn30. If both labels hold the
        ' same number, the range is empty and this row cannot be highlighted for any age.
        If CInt(LabelStartWaiJorn25.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn30.Text) Then
            LabelStartWaiJorn25.ForeColor = Color.Red
            LabelStartWaiJorn25.Font = New Font(LabelStartWaiJorn25.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang3.ForeColor = Color.Red
            LabelRaSriWaiJornLang3.Font = New Font(LabelRaSriWaiJornLang3.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang3.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang3.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang3.Visible = True
        End If

        ' The tests do not stop after a match. Every later test still runs, so if the start labels
        ' were out of order and two ranges overlapped, each matching row would be highlighted.
        If CInt(LabelStartWaiJorn30.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn35.Text) Then
            LabelStartWaiJorn30.ForeColor = Color.Red
            LabelStartWaiJorn30.Font = New Font(LabelStartWaiJorn30.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon4.ForeColor = Color.Red
            LabelRaSriWaiJornBon4.Font = New Font(LabelRaSriWaiJornBon4.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon4.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon4.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon4.Visible = True
        End If
        If CInt(LabelStartWaiJorn35.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn40.Text) Then
            LabelStartWaiJorn35.ForeColor = Color.Red
            LabelStartWaiJorn35.Font = New Font(LabelStartWaiJorn35.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang4.ForeColor = Color.Red
            LabelRaSriWaiJornLang4.Font = New Font(LabelRaSriWaiJornLang4.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang4.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang4.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang4.Visible = True
        End If

        If CInt(LabelStartWaiJorn40.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn45.Text) Then
            LabelStartWaiJorn40.ForeColor = Color.Red
            LabelStartWaiJorn40.Font = New Font(LabelStartWaiJorn40.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon5.ForeColor = Color.Red
            LabelRaSriWaiJornBon5.Font = New Font(LabelRaSriWaiJornBon5.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon5.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon5.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon5.Visible = True
        End If
        If CInt(LabelStartWaiJorn45.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn50.Text) Then
            LabelStartWaiJorn45.ForeColor = Color.Red
            LabelStartWaiJorn45.Font = New Font(LabelStartWaiJorn45.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang5.ForeColor = Color.Red
            LabelRaSriWaiJornLang5.Font = New Font(LabelRaSriWaiJornLang5.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang5.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang5.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang5.Visible = True
        End If

        If CInt(LabelStartWaiJorn50.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn55.Text) Then
            LabelStartWaiJorn50.ForeColor = Color.Red
            LabelStartWaiJorn50.Font = New Font(LabelStartWaiJorn50.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon6.ForeColor = Color.Red
            LabelRaSriWaiJornBon6.Font = New Font(LabelRaSriWaiJornBon6.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon6.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon6.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon6.Visible = True
        End If
        If CInt(LabelStartWaiJorn55.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn60.Text) Then
            LabelStartWaiJorn55.ForeColor = Color.Red
            LabelStartWaiJorn55.Font = New Font(LabelStartWaiJorn55.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang6.ForeColor = Color.Red
            LabelRaSriWaiJornLang6.Font = New Font(LabelRaSriWaiJornLang6.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang6.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang6.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang6.Visible = True
        End If

        ' Each highlighted image uses the same expression as its normal draw, with only the list
        ' changed: ImageListHO for Bon rows, ImageListHB for Lang rows. Editing one without the
        ' other would make the glyph jump to another sign when its row is highlighted.
        If CInt(LabelStartWaiJorn60.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn65.Text) Then
            LabelStartWaiJorn60.ForeColor = Color.Red
            LabelStartWaiJorn60.Font = New Font(LabelStartWaiJorn60.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon7.ForeColor = Color.Red
            LabelRaSriWaiJornBon7.Font = New Font(LabelRaSriWaiJornBon7.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon7.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon7.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon7.Visible = True
        End If
        If CInt(LabelStartWaiJorn65.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn70.Text) Then
            LabelStartWaiJorn65.ForeColor = Color.Red
            LabelStartWaiJorn65.Font = New Font(LabelStartWaiJorn65.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang7.ForeColor = Color.Red
            LabelRaSriWaiJornLang7.Font = New Font(LabelRaSriWaiJornLang7.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang7.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang7.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang7.Visible = True
        End If

        If CInt(LabelStartWaiJorn70.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn75.Text) Then
            LabelStartWaiJorn70.ForeColor = Color.Red
            LabelStartWaiJorn70.Font = New Font(LabelStartWaiJorn70.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon8.ForeColor = Color.Red
            LabelRaSriWaiJornBon8.Font = New Font(LabelRaSriWaiJornBon8.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon8.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon8.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon8.Visible = True
        End If
        If CInt(LabelStartWaiJorn75.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn80.Text) Then
            LabelStartWaiJorn75.ForeColor = Color.Red
            LabelStartWaiJorn75.Font = New Font(LabelStartWaiJorn75.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang8.ForeColor = Color.Red
            LabelRaSriWaiJornLang8.Font = New Font(LabelRaSriWaiJornLang8.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornLang8.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang8.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang8.Visible = True
        End If

        ' Bon9 follows the usual rule and ends at LabelStartWaiJorn85. Only the Lang9 test that
        ' follows departs from the next-label rule.
        If CInt(LabelStartWaiJorn80.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn85.Text) Then
            LabelStartWaiJorn80.ForeColor = Color.Red
            LabelStartWaiJorn80.Font = New Font(LabelStartWaiJorn80.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon9.ForeColor = Color.Red
            LabelRaSriWaiJornBon9.Font = New Font(LabelRaSriWaiJornBon9.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon9.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon9.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon9.Visible = True
        End If
        ' This period's upper bound is its own start + 5 rather than the next label's text. For
        ' example, a start of 85 covers ages 85 to 89.
        If CInt(LabelStartWaiJorn85.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn85.Text) + 5 Then
            LabelStartWaiJorn85.ForeColor = Color.Red
            LabelStartWaiJorn85.Font = New Font(LabelStartWaiJorn85.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang9.ForeColor = Color.Red
            LabelRaSriWaiJornLang9.Font = New Font(LabelRaSriWaiJornLang9.Font, FontStyle.Bold)
            ' The index is the row's own sign label again, so the highlighted glyph shows the same
            ' sign the normal draw gave Lang9.
            PictureBoxRaSriWaiJornLang9.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang9.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang9.Visible = True
        End If

        ' Bon10 ends at LabelStartWaiJorn95, the usual next-label rule, so an age equal to that
        ' start is left to the Lang10 test.
        If CInt(LabelStartWaiJorn90.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn95.Text) Then
            LabelStartWaiJorn90.ForeColor = Color.Red
            LabelStartWaiJorn90.Font = New Font(LabelStartWaiJorn90.Font, FontStyle.Bold)
            LabelRaSriWaiJornBon10.ForeColor = Color.Red
            LabelRaSriWaiJornBon10.Font = New Font(LabelRaSriWaiJornBon10.Font, FontStyle.Bold)
            PictureBoxRaSriWaiJornBon10.Image = ImageListHO.Images(CInt(LabelRaSriWaiJornBon10.Text) + _DisplayFontO)
            RectangleShapeRaSriWaiJornBon10.Visible = True
        End If
        ' The last period has no following label, so its end is start + 5. A start of 95 covers
        ' ages 95 to 99, and any later age highlights no period.
        If CInt(LabelStartWaiJorn95.Text) <= CInt(LabelAge.Text) And CInt(LabelAge.Text) < CInt(LabelStartWaiJorn95.Text) + 5 Then
            LabelStartWaiJorn95.ForeColor = Color.Red
            LabelStartWaiJorn95.Font = New Font(LabelStartWaiJorn95.Font, FontStyle.Bold)
            LabelRaSriWaiJornLang10.ForeColor = Color.Red
            LabelRaSriWaiJornLang10.Font = New Font(LabelRaSriWaiJornLang10.Font, FontStyle.Bold)
            ' Lang10 is the last period row. After this test the period section is finished, and
            ' the year rows that follow use their own reset and tests in the same pattern.
            PictureBoxRaSriWaiJornLang10.Image = ImageListHB.Images(CInt(LabelRaSriWaiJornLang10.Text) + _DisplayFontB)
            RectangleShapeRaSriWaiJornLang10.Visible = True
        End If

        '--------------------------------------------------------

        PictureBoxRaSriYearJornBon1.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn1.Text)) + _DisplayFontO)
        ' Each year box takes the sign of the year written in its LabelYearJorn label through
        ' RaSriYYBon, the same mapping used for the birth year. That year text must be numeric,
        ' since the highlight test below converts it with CInt.
        PictureBoxRaSriYearJornBon2.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn2.Text)) + _DisplayFontO)
        ' The year text goes to RaSriYYBon exactly as the label holds it, and only the function's
        ' result is converted with CInt. How the year text itself is read is therefore decided
        ' inside the lookup.
        PictureBoxRaSriYearJornBon3.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn3.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon4.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn4.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon5.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn5.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon6.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn6.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon7.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn7.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon8.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn8.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon9.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn9.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon10.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn10.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon11.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn11.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon12.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn12.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon13.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn13.Text)) + _DisplayFontO)
        PictureBoxRaSriYearJornBon14.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn14.Text)) + _DisplayFontO)
        ' Row 15 is the last Bon year box. Each of the fifteen depends only on its own
        ' LabelYearJorn label, so they can be drawn in any order.
        PictureBoxRaSriYearJornBon15.Image = ImageListO.Images(CInt(RaSriYYBon(LabelYearJorn15.Text)) + _DisplayFontO)

        ' The Lang year signs use RaSriYYLang and the B list with its own offset.
        PictureBoxRaSriYearJornLang1.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn1.Text)) + _DisplayFontB)
        ' Row n in the Lang system reads the same LabelYearJorn n as its Bon partner. A row's two
        ' year boxes therefore always describe one year, each in its own system.
        PictureBoxRaSriYearJornLang2.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn2.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang3.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn3.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang4.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn4.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang5.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn5.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang6.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn6.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang7.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn7.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang8.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn8.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang9.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn9.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang10.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn10.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang11.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn11.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang12.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn12.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang13.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn13.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang14.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn14.Text)) + _DisplayFontB)
        PictureBoxRaSriYearJornLang15.Image = ImageListB.Images(CInt(RaSriYYLang(LabelYearJorn15.Text)) + _DisplayFontB)

        '--------------------------------------------------------

        PictureBoxRaSriLNJornBon1.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 6)) + _DisplayFontO)
        ' Box k is given LabelYearJornAge6 + (k − 7) as the step count: box 1 gets −6, box 7 the
        ' value unchanged and box 15 gets +8. For example, Age6 = 30 gives 24 for box 1 and 38 for
        ' box 15. The highlight block below repeats these offsets row by row, so a change here
        ' must be made there too.
        PictureBoxRaSriLNJornBon2.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 5)) + _DisplayFontO)
        ' Box 2 gets Age6 − 5, so Age6 = 30 gives 25. For small values of LabelYearJornAge6 the
        ' step count can be negative, such as −3 for box 1 when Age6 = 3. The result of
        ' RaSriBonDecrease must still be a valid index once _DisplayFontO is added.
        PictureBoxRaSriLNJornBon3.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 4)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon4.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 3)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon5.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 2)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon6.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 1)) + _DisplayFontO)
        ' Box 7 passes LabelYearJornAge6 unchanged, so it is the row's reference point. Six boxes
        ' sit before it with smaller step counts and eight after it with larger ones.
        PictureBoxRaSriLNJornBon7.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text))) + _DisplayFontO)
        PictureBoxRaSriLNJornBon8.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 1)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon9.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 2)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon10.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 3)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon11.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 4)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon12.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 5)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon13.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 6)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon14.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 7)) + _DisplayFontO)
        PictureBoxRaSriLNJornBon15.Image = ImageListO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 8)) + _DisplayFontO)

        ' Same offsets as the Bon row, counted from LabelRaSriLNLang with RaSriLangDecrease and
        ' drawn from the B list.
        PictureBoxRaSriLNJornLang1.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 6)) + _DisplayFontB)
        ' The Lang row repeats the fifteen offsets from −6 to +8 against LabelRaSriLNLang. Box k
        ' in both rows is computed from the same step count, so the two rows can be compared
        ' column by column.
        PictureBoxRaSriLNJornLang2.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 5)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang3.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 4)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang4.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 3)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang5.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 2)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang6.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 1)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang7.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text))) + _DisplayFontB)
        PictureBoxRaSriLNJornLang8.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 1)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang9.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 2)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang10.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 3)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang11.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 4)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang12.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 5)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang13.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 6)) + _DisplayFontB)
        PictureBoxRaSriLNJornLang14.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 7)) + _DisplayFontB)
        ' Box 15 of the Lang row ends the LN drawing: thirty LN images, fifteen per system, are
        ' now drawn in their normal state.
        PictureBoxRaSriLNJornLang15.Image = ImageListB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 8)) + _DisplayFontB)

        ' Each year row goes back to its normal look before the current year is compared, so a
        ' highlight from an earlier chart doesn't remain. Only colour and style change; the text
        ' of LabelYearJornAge6, read for the offsets above, is left as it is.
        LabelYearJornAge1.ForeColor = Color.Black
        ' Age labels go back to black and year labels to royal blue, both regular, and the
        ' highlight branch turns both red and bold. The colours must be restored here because no
        ' branch below ever sets them back from red.
        LabelYearJornAge1.Font = New Font(LabelYearJornAge1.Font, FontStyle.Regular)
        LabelYearJorn1.ForeColor = Color.RoyalBlue
        LabelYearJorn1.Font = New Font(LabelYearJorn1.Font, FontStyle.Regular)
        ' Each row has one frame, hidden here and shown again only when that row's year matches.
        RectangleShapeRaSriYearLNJorn1.Visible = False

        LabelYearJornAge2.ForeColor = Color.Black
        LabelYearJornAge2.Font = New Font(LabelYearJornAge2.Font, FontStyle.Regular)
        LabelYearJorn2.ForeColor = Color.RoyalBlue
        LabelYearJorn2.Font = New Font(LabelYearJorn2.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn2.Visible = False

        LabelYearJornAge3.ForeColor = Color.Black
        LabelYearJornAge3.Font = New Font(LabelYearJornAge3.Font, FontStyle.Regular)
        LabelYearJorn3.ForeColor = Color.RoyalBlue
        LabelYearJorn3.Font = New Font(LabelYearJorn3.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn3.Visible = False

        LabelYearJornAge4.ForeColor = Color.Black
        LabelYearJornAge4.Font = New Font(LabelYearJornAge4.Font, FontStyle.Regular)
        LabelYearJorn4.ForeColor = Color.RoyalBlue
        LabelYearJorn4.Font = New Font(LabelYearJorn4.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn4.Visible = False

        LabelYearJornAge5.ForeColor = Color.Black
        LabelYearJornAge5.Font = New Font(LabelYearJornAge5.Font, FontStyle.Regular)
        LabelYearJorn5.ForeColor = Color.RoyalBlue
        LabelYearJorn5.Font = New Font(LabelYearJorn5.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn5.Visible = False

        LabelYearJornAge6.ForeColor = Color.Black
        LabelYearJornAge6.Font = New Font(LabelYearJornAge6.Font, FontStyle.Regular)
        LabelYearJorn6.ForeColor = Color.RoyalBlue
        LabelYearJorn6.Font = New Font(LabelYearJorn6.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn6.Visible = False

        LabelYearJornAge7.ForeColor = Color.Black
        LabelYearJornAge7.Font = New Font(LabelYearJornAge7.Font, FontStyle.Regular)
        LabelYearJorn7.ForeColor = Color.RoyalBlue
        LabelYearJorn7.Font = New Font(LabelYearJorn7.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn7.Visible = False

        LabelYearJornAge8.ForeColor = Color.Black
        LabelYearJornAge8.Font = New Font(LabelYearJornAge8.Font, FontStyle.Regular)
        LabelYearJorn8.ForeColor = Color.RoyalBlue
        LabelYearJorn8.Font = New Font(LabelYearJorn8.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn8.Visible = False

        LabelYearJornAge9.ForeColor = Color.Black
        LabelYearJornAge9.Font = New Font(LabelYearJornAge9.Font, FontStyle.Regular)
        LabelYearJorn9.ForeColor = Color.RoyalBlue
        LabelYearJorn9.Font = New Font(LabelYearJorn9.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn9.Visible = False

        LabelYearJornAge10.ForeColor = Color.Black
        LabelYearJornAge10.Font = New Font(LabelYearJornAge10.Font, FontStyle.Regular)
        LabelYearJorn10.ForeColor = Color.RoyalBlue
        LabelYearJorn10.Font = New Font(LabelYearJorn10.Font, FontStyle.Regular)
        RectangleShapeRaSriYearLNJorn10.Visible = False

        ' A row matches when its year equals LabelYearJorn as whole numbers, so texts like "02"
        ' and "2" compare equal. If two rows hold the same year, both are highlighted. All four
        ' images of the row are redrawn from the highlight lists with the same arguments as the
        ' normal draw above.
        If CInt(LabelYearJorn1.Text) = CInt(LabelYearJorn.Text) Then
            ' A match turns both labels red and bold, then redraws all four of the row's images
            ' from ImageListHO and ImageListHB. The year signs and LN signs of the row thus switch
            ' to the highlighted set together.
            LabelYearJornAge1.ForeColor = Color.Red
            LabelYearJornAge1.Font = New Font(LabelYearJornAge1.Font, FontStyle.Bold)
            LabelYearJorn1.ForeColor = Color.Red
            LabelYearJorn1.Font = New Font(LabelYearJorn1.Font, FontStyle.Bold)
            ' The year boxes are recomputed from LabelYearJorn1 rather than copied from the normal
            ' boxes. RaSriYYBon and RaSriYYLang therefore run a second time for a highlighted row
            ' and must give the same result again.
            PictureBoxRaSriYearJornBon1.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn1.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang1.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn1.Text)) + _DisplayFontB)
            ' Must use the same offset as box 1's normal draw (−6). Otherwise the highlighted box
            ' would show a different sign from the one it replaces.
            PictureBoxRaSriLNJornBon1.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 6)) + _DisplayFontO)
            ' The Lang LN box repeats its normal draw's offset, −6, in the same way, taken from
            ' LabelRaSriLNLang through RaSriLangDecrease.
            PictureBoxRaSriLNJornLang1.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 6)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn1.Visible = True
        End If

        ' Row 2 uses −5, matching its normal draw, and each following row adds one, up to row 10
        ' at +3. With Age6 = 30, row 2's LN boxes are drawn with step count 25.
        If CInt(LabelYearJorn2.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge2.ForeColor = Color.Red
            LabelYearJornAge2.Font = New Font(LabelYearJornAge2.Font, FontStyle.Bold)
            LabelYearJorn2.ForeColor = Color.Red
            LabelYearJorn2.Font = New Font(LabelYearJorn2.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon2.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn2.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang2.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn2.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon2.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 5)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang2.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 5)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn2.Visible = True
        End If

        ' Row 3 uses −4. With Age6 = 30 its LN boxes get 26, the same value box 3 was drawn with
        ' in the normal pass.
        If CInt(LabelYearJorn3.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge3.ForeColor = Color.Red
            LabelYearJornAge3.Font = New Font(LabelYearJornAge3.Font, FontStyle.Bold)
            LabelYearJorn3.ForeColor = Color.Red
            LabelYearJorn3.Font = New Font(LabelYearJorn3.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon3.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn3.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang3.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn3.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon3.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 4)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang3.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 4)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn3.Visible = True
        End If

        If CInt(LabelYearJorn4.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge4.ForeColor = Color.Red
            LabelYearJornAge4.Font = New Font(LabelYearJornAge4.Font, FontStyle.Bold)
            LabelYearJorn4.ForeColor = Color.Red
            LabelYearJorn4.Font = New Font(LabelYearJorn4.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon4.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn4.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang4.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn4.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon4.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 3)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang4.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 3)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn4.Visible = True
        End If

        ' Row 5 uses −2. With Age6 = 30 that is 28, matching box 5 of both normal LN rows.
        If CInt(LabelYearJorn5.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge5.ForeColor = Color.Red
            LabelYearJornAge5.Font = New Font(LabelYearJornAge5.Font, FontStyle.Bold)
            LabelYearJorn5.ForeColor = Color.Red
            LabelYearJorn5.Font = New Font(LabelYearJorn5.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon5.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn5.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang5.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn5.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon5.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 2)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang5.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 2)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn5.Visible = True
        End If

        ' Styling LabelYearJornAge6 red and bold here changes only its colour and font. The two LN
        ' lines below still read the same text as the normal draw did and get the same step count,
        ' −1 from it.
        If CInt(LabelYearJorn6.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge6.ForeColor = Color.Red
            LabelYearJornAge6.Font = New Font(LabelYearJornAge6.Font, FontStyle.Bold)
            LabelYearJorn6.ForeColor = Color.Red
            LabelYearJorn6.Font = New Font(LabelYearJorn6.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon6.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn6.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang6.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn6.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon6.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) - 1)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang6.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) - 1)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn6.Visible = True
        End If

        If CInt(LabelYearJorn7.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge7.ForeColor = Color.Red
            LabelYearJornAge7.Font = New Font(LabelYearJornAge7.Font, FontStyle.Bold)
            LabelYearJorn7.ForeColor = Color.Red
            LabelYearJorn7.Font = New Font(LabelYearJorn7.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon7.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn7.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang7.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn7.Text)) + _DisplayFontB)
            ' Box 7 takes LabelYearJornAge6 with no shift, matching its normal draw.
            PictureBoxRaSriLNJornBon7.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text))) + _DisplayFontO)
            ' The Lang LN box of row 7 also takes the unshifted value, the same as box 7 of the
            ' normal Lang row.
            PictureBoxRaSriLNJornLang7.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text))) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn7.Visible = True
        End If

        ' Rows 8 to 10 use positive offsets +1, +2 and +3. With Age6 = 30 they pass 31, 32 and 33,
        ' matching boxes 8 to 10 of the normal draw.
        If CInt(LabelYearJorn8.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge8.ForeColor = Color.Red
            LabelYearJornAge8.Font = New Font(LabelYearJornAge8.Font, FontStyle.Bold)
            LabelYearJorn8.ForeColor = Color.Red
            LabelYearJorn8.Font = New Font(LabelYearJorn8.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon8.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn8.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang8.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn8.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon8.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 1)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang8.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 1)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn8.Visible = True
        End If

        If CInt(LabelYearJorn9.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge9.ForeColor = Color.Red
            LabelYearJornAge9.Font = New Font(LabelYearJornAge9.Font, FontStyle.Bold)
            LabelYearJorn9.ForeColor = Color.Red
            LabelYearJorn9.Font = New Font(LabelYearJorn9.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon9.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn9.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang9.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn9.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon9.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 2)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang9.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 2)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn9.Visible = True
        End If

        If CInt(LabelYearJorn10.Text) = CInt(LabelYearJorn.Text) Then
            LabelYearJornAge10.ForeColor = Color.Red
            LabelYearJornAge10.Font = New Font(LabelYearJornAge10.Font, FontStyle.Bold)
            LabelYearJorn10.ForeColor = Color.Red
            LabelYearJorn10.Font = New Font(LabelYearJorn10.Font, FontStyle.Bold)
            PictureBoxRaSriYearJornBon10.Image = ImageListHO.Images(CInt(RaSriYYBon(LabelYearJorn10.Text)) + _DisplayFontO)
            PictureBoxRaSriYearJornLang10.Image = ImageListHB.Images(CInt(RaSriYYLang(LabelYearJorn10.Text)) + _DisplayFontB)
            PictureBoxRaSriLNJornBon10.Image = ImageListHO.Images(CInt(RaSriBonDecrease(LabelRaSriLNBon.Text, CInt(LabelYearJornAge6.Text) + 3)) + _DisplayFontO)
            PictureBoxRaSriLNJornLang10.Image = ImageListHB.Images(CInt(RaSriLangDecrease(LabelRaSriLNLang.Text, CInt(LabelYearJornAge6.Text) + 3)) + _DisplayFontB)
            RectangleShapeRaSriYearLNJorn10.Visible = True
        End If

        ' Only the Thai word or "Male" selects the first image of the pair. Any other text,
        ' including an empty one, selects the second.
        If LabelGender.Text = "ชาย" Or LabelGender.Text = "Male" Then
            ' Gender images come in pairs. With _DisplayFontO = 0 the pair is 0 and 1; otherwise
            ' it starts at _DisplayFontO − 9, so 12 gives 3 and 4. A nonzero offset below 9 would
            ' give a negative index. IIf returns Object, hence the CInt. Both of its branches are
            ' evaluated, which costs nothing here.
            PictureBoxMaleFemale.Image = ImageListGender.Images(0 + CInt(IIf(_DisplayFontO = 0, 0, _DisplayFontO - 9)))
        Else
            ' The second image of the pair is 1 plus the same base. With _DisplayFontO = 0 it is
            ' image 1, and with 12 it is 1 + 3 = 4.
            PictureBoxMaleFemale.Image = ImageListGender.Images(1 + CInt(IIf(_DisplayFontO = 0, 0, _DisplayFontO - 9)))
        End If

        ' Each house symbol is looked up from the birth day's Bon sign combined with one Lang
        ' sign. "INDEX" asks Phph for an image index, which is used with no font offset.
        PictureBoxPhphTT.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriTTLang.Text, "INDEX")))
        ' Phph gets the day's Bon sign, one Lang sign and the mode text. The four birth boxes
        ' differ only in which Lang label is the second argument: time, day, month and year, in
        ' that order. The result is the index itself, so it must be a numeric text inside
        ' ImageListPhph's range.
        PictureBoxPhphDD.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriDDLang.Text, "INDEX")))
        PictureBoxPhphMM.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriMMLang.Text, "INDEX")))
        PictureBoxPhphYY.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriYYLang.Text, "INDEX")))

        ' The same lookup for each period's Lang sign, again taken against the birth day's Bon
        ' sign rather than the period's own Bon sign.
        PictureBoxPhphRaSriWaiJornLang1.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang1.Text, "INDEX")))
        ' Row n passes LabelRaSriWaiJornLang n, the same text that drew and highlighted period row
        ' n above, so each house symbol lines up with its period row.
        PictureBoxPhphRaSriWaiJornLang2.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang2.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang3.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang3.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang4.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang4.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang5.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang5.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang6.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang6.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang7.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang7.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang8.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang8.Text, "INDEX")))
        PictureBoxPhphRaSriWaiJornLang9.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang9.Text, "INDEX")))
        ' Row 10 ends the house lookups. Ten calls here plus four above make fourteen calls to
        ' Phph, all with "INDEX" and all with LabelRaSriDDBon as the first argument.
        PictureBoxPhphRaSriWaiJornLang10.Image = ImageListPhph.Images(CInt(Phph(LabelRaSriDDBon.Text, LabelRaSriWaiJornLang10.Text, "INDEX")))

        ' Box 1 is the birth-year sign itself. Boxes 2 to 10 step it forward 1 to 9 times with
        ' RaSriBonIncrease, so box n shows the sign n − 1 steps on.
        PictureBoxAllRasriYearJornBon1.Image = ImageListO.Images(CInt(LabelRaSriYYBon.Text) + _DisplayFontO)
        ' Box 1 converts the label directly instead of calling RaSriBonIncrease with a step of 0.
        ' That function is therefore only asked for steps from 1 to 9 here.
        PictureBoxAllRasriYearJornBon2.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 1)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon3.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 2)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon4.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 3)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon5.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 4)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon6.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 5)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon7.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 6)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon8.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 7)) + _DisplayFontO)
        PictureBoxAllRasriYearJornBon9.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 8)) + _DisplayFontO)
        ' Box 10 asks for 9 steps. The Bon row stops here, while the Lang row below runs on to 60
        ' boxes.
        PictureBoxAllRasriYearJornBon10.Image = ImageListO.Images(CInt(RaSriBonIncrease(LabelRaSriYYBon.Text, 9)) + _DisplayFontO)

        ' The Lang row runs to 60 boxes, stepping 0 to 59 from the birth-year Lang sign with
        ' RaSriLangIncrease; the Bon row above has only 10. Box n shows the sign n − 1 steps on.
        PictureBoxAllRasriYearJornLang1.Image = ImageListB.Images(CInt(LabelRaSriYYLang.Text) + _DisplayFontB)
        ' Box 2 asks RaSriLangIncrease for 1 step on from the birth-year Lang sign. Each box after
        ' it asks for one more, up to 59 for box 60.
        PictureBoxAllRasriYearJornLang2.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 1)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang3.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 2)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang4.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 3)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang5.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 4)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang6.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 5)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang7.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 6)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang8.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 7)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang9.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 8)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang10.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 9)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang11.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 10)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang12.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 11)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang13.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 12)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang14.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 13)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang15.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 14)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang16.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 15)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang17.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 16)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang18.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 17)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang19.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 18)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang20.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 19)) + _DisplayFontB)
        ' Every call starts from the same LabelRaSriYYLang text, so the 59 calls are independent.
        ' None feeds its result into the next, and a different result in one box cannot change any
        ' other box.
        PictureBoxAllRasriYearJornLang21.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 20)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang22.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 21)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang23.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 22)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang24.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 23)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang25.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 24)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang26.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 25)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang27.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 26)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang28.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 27)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang29.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 28)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang30.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 29)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang31.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 30)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang32.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 31)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang33.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 32)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang34.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 33)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang35.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 34)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang36.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 35)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang37.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 36)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang38.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 37)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang39.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 38)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang40.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 39)) + _DisplayFontB)
        ' A result that falls outside ImageListB once _DisplayFontB is added throws here. The
        ' remaining Lang boxes and all twenty-four year labels below then stay as an earlier chart
        ' left them.
        PictureBoxAllRasriYearJornLang41.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 40)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang42.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 41)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang43.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 42)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang44.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 43)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang45.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 44)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang46.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 45)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang47.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 46)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang48.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 47)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang49.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 48)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang50.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 49)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang51.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 50)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang52.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 51)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang53.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 52)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang54.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 53)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang55.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 54)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang56.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 55)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang57.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 56)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang58.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 57)) + _DisplayFontB)
        PictureBoxAllRasriYearJornLang59.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 58)) + _DisplayFontB)
        ' Box 60 is the last image the method draws; after it only the text of the year labels is
        ' written.
        PictureBoxAllRasriYearJornLang60.Image = ImageListB.Images(CInt(RaSriLangIncrease(LabelRaSriYYLang.Text, 59)) + _DisplayFontB)

        ' The twelve labels show the birth year from ComboBoxBirthYear and each following decade,
        ' +10 up to +110. The combo text must be numeric, or CInt throws before any of them is
        ' written past the first.
        LabelAllYearJornEraYYYY1.Text = ComboBoxBirthYear.Text
        ' Label 1 copies the combo text unchanged, while labels 2 to 12 are rewritten from the
        ' converted number. For example, a combo text of 2500 gives 2510, 2520 and so on, up to
        ' 2610 in label 12.
        LabelAllYearJornEraYYYY2.Text = CStr(CInt(ComboBoxBirthYear.Text) + 10)
        LabelAllYearJornEraYYYY3.Text = CStr(CInt(ComboBoxBirthYear.Text) + 20)
        LabelAllYearJornEraYYYY4.Text = CStr(CInt(ComboBoxBirthYear.Text) + 30)
        LabelAllYearJornEraYYYY5.Text = CStr(CInt(ComboBoxBirthYear.Text) + 40)
        LabelAllYearJornEraYYYY6.Text = CStr(CInt(ComboBoxBirthYear.Text) + 50)
        LabelAllYearJornEraYYYY7.Text = CStr(CInt(ComboBoxBirthYear.Text) + 60)
        LabelAllYearJornEraYYYY8.Text = CStr(CInt(ComboBoxBirthYear.Text) + 70)
        LabelAllYearJornEraYYYY9.Text = CStr(CInt(ComboBoxBirthYear.Text) + 80)
        LabelAllYearJornEraYYYY10.Text = CStr(CInt(ComboBoxBirthYear.Text) + 90)
        LabelAllYearJornEraYYYY11.Text = CStr(CInt(ComboBoxBirthYear.Text) + 100)
        ' Label 12 is the birth year + 110, so the twelve labels, stepping by 10, run from the
        ' birth year to 110 years after it.
        LabelAllYearJornEraYYYY12.Text = CStr(CInt(ComboBoxBirthYear.Text) + 110)

        ' Western year = Thai year − 543, so 2500 becomes 1957 and 2610 becomes 2067. These lines
        ' read back the texts written just above, so they must stay after them.
        LabelAllYearJornYYYY1.Text = CStr(CInt(LabelAllYearJornEraYYYY1.Text) - 543)
        ' Each Western label reads its own era label back through CInt rather than the combo text.
        ' Label 2 holding 2510 gives 1967, and label 11 holding 2600 gives 2057.
        LabelAllYearJornYYYY2.Text = CStr(CInt(LabelAllYearJornEraYYYY2.Text) - 543)
        LabelAllYearJornYYYY3.Text = CStr(CInt(LabelAllYearJornEraYYYY3.Text) - 543)
        LabelAllYearJornYYYY4.Text = CStr(CInt(LabelAllYearJornEraYYYY4.Text) - 543)
        LabelAllYearJornYYYY5.Text = CStr(CInt(LabelAllYearJornEraYYYY5.Text) - 543)
        LabelAllYearJornYYYY6.Text = CStr(CInt(LabelAllYearJornEraYYYY6.Text) - 543)
        LabelAllYearJornYYYY7.Text = CStr(CInt(LabelAllYearJornEraYYYY7.Text) - 543)
        LabelAllYearJornYYYY8.Text = CStr(CInt(LabelAllYearJornEraYYYY8.Text) - 543)
        LabelAllYearJornYYYY9.Text = CStr(CInt(LabelAllYearJornEraYYYY9.Text) - 543)
        LabelAllYearJornYYYY10.Text = CStr(CInt(LabelAllYearJornEraYYYY10.Text) - 543)
        LabelAllYearJornYYYY11.Text = CStr(CInt(LabelAllYearJornEraYYYY11.Text) - 543)
        ' Label 12 subtracts 543 from the birth year + 110, so it equals the birth year − 433. A
        ' birth year of 2530 gives 2640 in the era label and 2097 here.
        LabelAllYearJornYYYY12.Text = CStr(CInt(LabelAllYearJornEraYYYY12.Text) - 543)

    End Sub

End Class
