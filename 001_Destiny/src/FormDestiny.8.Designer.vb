Partial Class FormDestiny
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'PictureBoxCeiYngchaeMonthJorn
        '
        Me.PictureBoxCeiYngchaeMonthJorn.Location = New System.Drawing.Point(431, 335)
        Me.PictureBoxCeiYngchaeMonthJorn.Name = "PictureBoxCeiYngchaeMonthJorn"
        Me.PictureBoxCeiYngchaeMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeMonthJorn.TabIndex = 647
        Me.PictureBoxCeiYngchaeMonthJorn.TabStop = False
        '
        'PictureBoxKhngBwngMonthJorn
        '
        Me.PictureBoxKhngBwngMonthJorn.Location = New System.Drawing.Point(431, 455)
        Me.PictureBoxKhngBwngMonthJorn.Name = "PictureBoxKhngBwngMonthJorn"
        Me.PictureBoxKhngBwngMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKhngBwngMonthJorn.TabIndex = 695
        Me.PictureBoxKhngBwngMonthJorn.TabStop = False
        '
        'PictureBoxHawKiMonthJorn
        '
        Me.PictureBoxHawKiMonthJorn.Location = New System.Drawing.Point(431, 365)
        Me.PictureBoxHawKiMonthJorn.Name = "PictureBoxHawKiMonthJorn"
        Me.PictureBoxHawKiMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiMonthJorn.TabIndex = 648
        Me.PictureBoxHawKiMonthJorn.TabStop = False
        '
        'PictureBoxKudNungTT
        '
        Me.PictureBoxKudNungTT.Location = New System.Drawing.Point(50, 425)
        Me.PictureBoxKudNungTT.Name = "PictureBoxKudNungTT"
        Me.PictureBoxKudNungTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungTT.TabIndex = 691
        Me.PictureBoxKudNungTT.TabStop = False
        '
        'PictureBoxThxHwyMonthJorn
        '
        Me.PictureBoxThxHwyMonthJorn.Location = New System.Drawing.Point(431, 395)
        Me.PictureBoxThxHwyMonthJorn.Name = "PictureBoxThxHwyMonthJorn"
        Me.PictureBoxThxHwyMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyMonthJorn.TabIndex = 649
        Me.PictureBoxThxHwyMonthJorn.TabStop = False
        '
        'PictureBoxNgoyTekTT
        '
        Me.PictureBoxNgoyTekTT.Location = New System.Drawing.Point(50, 125)
        Me.PictureBoxNgoyTekTT.Name = "PictureBoxNgoyTekTT"
        Me.PictureBoxNgoyTekTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekTT.TabIndex = 690
        Me.PictureBoxNgoyTekTT.TabStop = False
        '
        'PictureBoxCeiYngchaeYearJorn
        '
        Me.PictureBoxCeiYngchaeYearJorn.Location = New System.Drawing.Point(365, 335)
        Me.PictureBoxCeiYngchaeYearJorn.Name = "PictureBoxCeiYngchaeYearJorn"
        Me.PictureBoxCeiYngchaeYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeYearJorn.TabIndex = 650
        Me.PictureBoxCeiYngchaeYearJorn.TabStop = False
        '
        'PictureBoxTianTekTT
        '
        Me.PictureBoxTianTekTT.Location = New System.Drawing.Point(50, 95)
        Me.PictureBoxTianTekTT.Name = "PictureBoxTianTekTT"
        Me.PictureBoxTianTekTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekTT.TabIndex = 689
        Me.PictureBoxTianTekTT.TabStop = False
        '
        'PictureBoxHawKiYearJorn
        '
        Me.PictureBoxHawKiYearJorn.Location = New System.Drawing.Point(365, 365)
        Me.PictureBoxHawKiYearJorn.Name = "PictureBoxHawKiYearJorn"
        Me.PictureBoxHawKiYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiYearJorn.TabIndex = 651
        Me.PictureBoxHawKiYearJorn.TabStop = False
        '
        'PictureBoxKudNungDD
        '
        Me.PictureBoxKudNungDD.Location = New System.Drawing.Point(111, 425)
        Me.PictureBoxKudNungDD.Name = "PictureBoxKudNungDD"
        Me.PictureBoxKudNungDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungDD.TabIndex = 688
        Me.PictureBoxKudNungDD.TabStop = False
        '
        'PictureBoxThxHwyYearJorn
        '
        Me.PictureBoxThxHwyYearJorn.Location = New System.Drawing.Point(365, 395)
        Me.PictureBoxThxHwyYearJorn.Name = "PictureBoxThxHwyYearJorn"
        Me.PictureBoxThxHwyYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyYearJorn.TabIndex = 652
        Me.PictureBoxThxHwyYearJorn.TabStop = False
        '
        'PictureBoxNgoyTekDD
        '
        Me.PictureBoxNgoyTekDD.Location = New System.Drawing.Point(111, 125)
        Me.PictureBoxNgoyTekDD.Name = "PictureBoxNgoyTekDD"
        Me.PictureBoxNgoyTekDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekDD.TabIndex = 687
        Me.PictureBoxNgoyTekDD.TabStop = False
        '
        'PictureBoxCeiYngchaeWaiJorn
        '
        Me.PictureBoxCeiYngchaeWaiJorn.Location = New System.Drawing.Point(299, 335)
        Me.PictureBoxCeiYngchaeWaiJorn.Name = "PictureBoxCeiYngchaeWaiJorn"
        Me.PictureBoxCeiYngchaeWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeWaiJorn.TabIndex = 653
        Me.PictureBoxCeiYngchaeWaiJorn.TabStop = False
        '
        'PictureBoxTianTekDD
        '
        Me.PictureBoxTianTekDD.Location = New System.Drawing.Point(111, 95)
        Me.PictureBoxTianTekDD.Name = "PictureBoxTianTekDD"
        Me.PictureBoxTianTekDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekDD.TabIndex = 686
        Me.PictureBoxTianTekDD.TabStop = False
        '
        'PictureBoxHawKiWaiJorn
        '
        Me.PictureBoxHawKiWaiJorn.Location = New System.Drawing.Point(299, 365)
        Me.PictureBoxHawKiWaiJorn.Name = "PictureBoxHawKiWaiJorn"
        Me.PictureBoxHawKiWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiWaiJorn.TabIndex = 654
        Me.PictureBoxHawKiWaiJorn.TabStop = False
        '
        'PictureBoxKudNungMM
        '
        Me.PictureBoxKudNungMM.Location = New System.Drawing.Point(172, 425)
        Me.PictureBoxKudNungMM.Name = "PictureBoxKudNungMM"
        Me.PictureBoxKudNungMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungMM.TabIndex = 685
        Me.PictureBoxKudNungMM.TabStop = False
        '
        'PictureBoxThxHwyWaiJorn
        '
        Me.PictureBoxThxHwyWaiJorn.Location = New System.Drawing.Point(299, 395)
        Me.PictureBoxThxHwyWaiJorn.Name = "PictureBoxThxHwyWaiJorn"
        Me.PictureBoxThxHwyWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyWaiJorn.TabIndex = 655
        Me.PictureBoxThxHwyWaiJorn.TabStop = False
        '
        'PictureBoxNgoyTekMM
        '
        Me.PictureBoxNgoyTekMM.Location = New System.Drawing.Point(172, 125)
        Me.PictureBoxNgoyTekMM.Name = "PictureBoxNgoyTekMM"
        Me.PictureBoxNgoyTekMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekMM.TabIndex = 684
        Me.PictureBoxNgoyTekMM.TabStop = False
        '
        'PictureBoxCeiYngchaeYY
        '
        Me.PictureBoxCeiYngchaeYY.Location = New System.Drawing.Point(233, 335)
        Me.PictureBoxCeiYngchaeYY.Name = "PictureBoxCeiYngchaeYY"
        Me.PictureBoxCeiYngchaeYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeYY.TabIndex = 656
        Me.PictureBoxCeiYngchaeYY.TabStop = False
        '
        'PictureBoxTianTekMM
        '
        Me.PictureBoxTianTekMM.Location = New System.Drawing.Point(172, 95)
        Me.PictureBoxTianTekMM.Name = "PictureBoxTianTekMM"
        Me.PictureBoxTianTekMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekMM.TabIndex = 683
        Me.PictureBoxTianTekMM.TabStop = False
        '
        'PictureBoxHawKiYY
        '
        Me.PictureBoxHawKiYY.Location = New System.Drawing.Point(233, 365)
        Me.PictureBoxHawKiYY.Name = "PictureBoxHawKiYY"
        Me.PictureBoxHawKiYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiYY.TabIndex = 657
        Me.PictureBoxHawKiYY.TabStop = False
        '
        'PictureBoxKudNungYY
        '
        Me.PictureBoxKudNungYY.Location = New System.Drawing.Point(233, 425)
        Me.PictureBoxKudNungYY.Name = "PictureBoxKudNungYY"
        Me.PictureBoxKudNungYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungYY.TabIndex = 682
        Me.PictureBoxKudNungYY.TabStop = False
        '
        'PictureBoxThxHwyYY
        '
        Me.PictureBoxThxHwyYY.Location = New System.Drawing.Point(233, 395)
        Me.PictureBoxThxHwyYY.Name = "PictureBoxThxHwyYY"
        Me.PictureBoxThxHwyYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyYY.TabIndex = 658
        Me.PictureBoxThxHwyYY.TabStop = False
        '
        'PictureBoxNgoyTekYY
        '
        Me.PictureBoxNgoyTekYY.Location = New System.Drawing.Point(233, 125)
        Me.PictureBoxNgoyTekYY.Name = "PictureBoxNgoyTekYY"
        Me.PictureBoxNgoyTekYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekYY.TabIndex = 681
        Me.PictureBoxNgoyTekYY.TabStop = False
        '
        'PictureBoxCeiYngchaeMM
        '
        Me.PictureBoxCeiYngchaeMM.Location = New System.Drawing.Point(172, 335)
        Me.PictureBoxCeiYngchaeMM.Name = "PictureBoxCeiYngchaeMM"
        Me.PictureBoxCeiYngchaeMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeMM.TabIndex = 659
        Me.PictureBoxCeiYngchaeMM.TabStop = False
        '
        'PictureBoxTianTekYY
        '
        Me.PictureBoxTianTekYY.Location = New System.Drawing.Point(233, 95)
        Me.PictureBoxTianTekYY.Name = "PictureBoxTianTekYY"
        Me.PictureBoxTianTekYY.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekYY.TabIndex = 680
        Me.PictureBoxTianTekYY.TabStop = False
        '
        'PictureBoxHawKiMM
        '
        Me.PictureBoxHawKiMM.Location = New System.Drawing.Point(172, 365)
        Me.PictureBoxHawKiMM.Name = "PictureBoxHawKiMM"
        Me.PictureBoxHawKiMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiMM.TabIndex = 660
        Me.PictureBoxHawKiMM.TabStop = False
        '
        'PictureBoxKudNungWaiJorn
        '
        Me.PictureBoxKudNungWaiJorn.Location = New System.Drawing.Point(299, 425)
        Me.PictureBoxKudNungWaiJorn.Name = "PictureBoxKudNungWaiJorn"
        Me.PictureBoxKudNungWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungWaiJorn.TabIndex = 679
        Me.PictureBoxKudNungWaiJorn.TabStop = False
        '
        'PictureBoxThxHwyMM
        '
        Me.PictureBoxThxHwyMM.Location = New System.Drawing.Point(172, 395)
        Me.PictureBoxThxHwyMM.Name = "PictureBoxThxHwyMM"
        Me.PictureBoxThxHwyMM.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyMM.TabIndex = 661
        Me.PictureBoxThxHwyMM.TabStop = False
        '
        'PictureBoxNgoyTekWaiJorn
        '
        Me.PictureBoxNgoyTekWaiJorn.Location = New System.Drawing.Point(299, 125)
        Me.PictureBoxNgoyTekWaiJorn.Name = "PictureBoxNgoyTekWaiJorn"
        Me.PictureBoxNgoyTekWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekWaiJorn.TabIndex = 678
        Me.PictureBoxNgoyTekWaiJorn.TabStop = False
        '
        'PictureBoxCeiYngchaeDD
        '
        Me.PictureBoxCeiYngchaeDD.Location = New System.Drawing.Point(111, 335)
        Me.PictureBoxCeiYngchaeDD.Name = "PictureBoxCeiYngchaeDD"
        Me.PictureBoxCeiYngchaeDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeDD.TabIndex = 662
        Me.PictureBoxCeiYngchaeDD.TabStop = False
        '
        'PictureBoxTianTekWaiJorn
        '
        Me.PictureBoxTianTekWaiJorn.Location = New System.Drawing.Point(299, 95)
        Me.PictureBoxTianTekWaiJorn.Name = "PictureBoxTianTekWaiJorn"
        Me.PictureBoxTianTekWaiJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekWaiJorn.TabIndex = 677
        Me.PictureBoxTianTekWaiJorn.TabStop = False
        '
        'PictureBoxHawKiDD
        '
        Me.PictureBoxHawKiDD.Location = New System.Drawing.Point(111, 365)
        Me.PictureBoxHawKiDD.Name = "PictureBoxHawKiDD"
        Me.PictureBoxHawKiDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiDD.TabIndex = 663
        Me.PictureBoxHawKiDD.TabStop = False
        '
        'PictureBoxKudNungYearJorn
        '
        Me.PictureBoxKudNungYearJorn.Location = New System.Drawing.Point(365, 425)
        Me.PictureBoxKudNungYearJorn.Name = "PictureBoxKudNungYearJorn"
        Me.PictureBoxKudNungYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungYearJorn.TabIndex = 676
        Me.PictureBoxKudNungYearJorn.TabStop = False
        '
        'PictureBoxThxHwyDD
        '
        Me.PictureBoxThxHwyDD.Location = New System.Drawing.Point(111, 395)
        Me.PictureBoxThxHwyDD.Name = "PictureBoxThxHwyDD"
        Me.PictureBoxThxHwyDD.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyDD.TabIndex = 664
        Me.PictureBoxThxHwyDD.TabStop = False
        '
        'PictureBoxNgoyTekYearJorn
        '
        Me.PictureBoxNgoyTekYearJorn.Location = New System.Drawing.Point(365, 125)
        Me.PictureBoxNgoyTekYearJorn.Name = "PictureBoxNgoyTekYearJorn"
        Me.PictureBoxNgoyTekYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekYearJorn.TabIndex = 675
        Me.PictureBoxNgoyTekYearJorn.TabStop = False
        '
        'PictureBoxCeiYngchaeTT
        '
        Me.PictureBoxCeiYngchaeTT.Location = New System.Drawing.Point(50, 335)
        Me.PictureBoxCeiYngchaeTT.Name = "PictureBoxCeiYngchaeTT"
        Me.PictureBoxCeiYngchaeTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxCeiYngchaeTT.TabIndex = 665
        Me.PictureBoxCeiYngchaeTT.TabStop = False
        '
        'PictureBoxTianTekYearJorn
        '
        Me.PictureBoxTianTekYearJorn.Location = New System.Drawing.Point(365, 95)
        Me.PictureBoxTianTekYearJorn.Name = "PictureBoxTianTekYearJorn"
        Me.PictureBoxTianTekYearJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekYearJorn.TabIndex = 674
        Me.PictureBoxTianTekYearJorn.TabStop = False
        '
        'PictureBoxHawKiTT
        '
        Me.PictureBoxHawKiTT.Location = New System.Drawing.Point(50, 365)
        Me.PictureBoxHawKiTT.Name = "PictureBoxHawKiTT"
        Me.PictureBoxHawKiTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxHawKiTT.TabIndex = 666
        Me.PictureBoxHawKiTT.TabStop = False
        '
        'PictureBoxKudNungMonthJorn
        '
        Me.PictureBoxKudNungMonthJorn.Location = New System.Drawing.Point(431, 425)
        Me.PictureBoxKudNungMonthJorn.Name = "PictureBoxKudNungMonthJorn"
        Me.PictureBoxKudNungMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxKudNungMonthJorn.TabIndex = 673
        Me.PictureBoxKudNungMonthJorn.TabStop = False
        '
        'PictureBoxThxHwyTT
        '
        Me.PictureBoxThxHwyTT.Location = New System.Drawing.Point(50, 395)
        Me.PictureBoxThxHwyTT.Name = "PictureBoxThxHwyTT"
        Me.PictureBoxThxHwyTT.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxThxHwyTT.TabIndex = 667
        Me.PictureBoxThxHwyTT.TabStop = False
        '
        'PictureBoxNgoyTekMonthJorn
        '
        Me.PictureBoxNgoyTekMonthJorn.Location = New System.Drawing.Point(431, 125)
        Me.PictureBoxNgoyTekMonthJorn.Name = "PictureBoxNgoyTekMonthJorn"
        Me.PictureBoxNgoyTekMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxNgoyTekMonthJorn.TabIndex = 672
        Me.PictureBoxNgoyTekMonthJorn.TabStop = False
        '
        'PictureBoxTianTekMonthJorn
        '
        Me.PictureBoxTianTekMonthJorn.Location = New System.Drawing.Point(431, 95)
        Me.PictureBoxTianTekMonthJorn.Name = "PictureBoxTianTekMonthJorn"
        Me.PictureBoxTianTekMonthJorn.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxTianTekMonthJorn.TabIndex = 671
        Me.PictureBoxTianTekMonthJorn.TabStop = False
        '
        'ShapeContainer13
        '
        Me.ShapeContainer13.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer13.Name = "ShapeContainer13"
        Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeCriterionAstrology14, Me.LineShapeCriterionAstrology8, Me.LineShapeCriterionAstrology7, Me.LineShapeCriterionAstrology13, Me.LineShapeCriterionAstrology12, Me.LineShapeCriterionAstrology2, Me.LineShapeCriterionAstrology29, Me.LineShapeCriterionAstrology15, Me.LineShapeCriterionAstrology16, Me.LineShapeCriterionAstrology17, Me.LineShapeCriterionAstrology1, Me.LineShapeCriterionAstrology20, Me.LineShapeCriterionAstrology19, Me.LineShapeCriterionAstrology18, Me.LineShapeCriterionAstrology25, Me.LineShapeCriterionAstrology26, Me.LineShapeCriterionAstrology27, Me.LineShapeCriterionAstrology24, Me.LineShapeCriterionAstrology23, Me.LineShapeCriterionAstrology22, Me.LineShapeCriterionAstrology21, Me.LineShapeCriterionAstrology3, Me.LineShapeCriterionAstrology4, Me.LineShapeCriterionAstrology5, Me.LineShapeCriterionAstrology9, Me.LineShapeCriterionAstrology10, Me.LineShapeCriterionAstrology11, Me.LineShapeCriterionAstrology32, Me.LineShapeCriterionAstrology28, Me.LineShapeCriterionAstrology31, Me.LineShapeCriterionAstrology30, Me.LineShapeCriterionAstrology33})
        Me.ShapeContainer13.Size = New System.Drawing.Size(561, 808)
        Me.ShapeContainer13.TabIndex = 0
        Me.ShapeContainer13.TabStop = False
        '
        'LineShapeCriterionAstrology14
        '
        Me.LineShapeCriterionAstrology14.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology14.Name = "LineShapeCriterionAstrology14"
        Me.LineShapeCriterionAstrology14.X1 = 47
        Me.LineShapeCriterionAstrology14.X2 = 556
        Me.LineShapeCriterionAstrology14.Y1 = 92
        Me.LineShapeCriterionAstrology14.Y2 = 92
        '
        'LineShapeCriterionAstrology8
        '
        Me.LineShapeCriterionAstrology8.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology8.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology8.Name = "LineShapeCriterionAstrology8"
        Me.LineShapeCriterionAstrology8.X1 = 344
        Me.LineShapeCriterionAstrology8.X2 = 344
        Me.LineShapeCriterionAstrology8.Y1 = 0
        Me.LineShapeCriterionAstrology8.Y2 = 782
        '
        'LineShapeCriterionAstrology7
        '
        Me.LineShapeCriterionAstrology7.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology7.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology7.Name = "LineShapeCriterionAstrology7"
        Me.LineShapeCriterionAstrology7.X1 = 410
        Me.LineShapeCriterionAstrology7.X2 = 410
        Me.LineShapeCriterionAstrology7.Y1 = 0
        Me.LineShapeCriterionAstrology7.Y2 = 782
        '
        'LineShapeCriterionAstrology13
        '
        Me.LineShapeCriterionAstrology13.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology13.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeCriterionAstrology13.Name = "LineShapeCriterionAstrology13"
        Me.LineShapeCriterionAstrology13.X1 = 47
        Me.LineShapeCriterionAstrology13.X2 = 556
        Me.LineShapeCriterionAstrology13.Y1 = 62
        Me.LineShapeCriterionAstrology13.Y2 = 62
        '
        'LineShapeCriterionAstrology12
        '
        Me.LineShapeCriterionAstrology12.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology12.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeCriterionAstrology12.Name = "LineShapeCriterionAstrology12"
        Me.LineShapeCriterionAstrology12.X1 = 47
        Me.LineShapeCriterionAstrology12.X2 = 556
        Me.LineShapeCriterionAstrology12.Y1 = 32
        Me.LineShapeCriterionAstrology12.Y2 = 32
        '
        'LineShapeCriterionAstrology2
        '
        Me.LineShapeCriterionAstrology2.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology2.Name = "LineShapeCriterionAstrology2"
        Me.LineShapeCriterionAstrology2.X1 = 278
        Me.LineShapeCriterionAstrology2.X2 = 278
        Me.LineShapeCriterionAstrology2.Y1 = 0
        Me.LineShapeCriterionAstrology2.Y2 = 782
        '
        'LineShapeCriterionAstrology29
        '
        Me.LineShapeCriterionAstrology29.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology29.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology29.Name = "LineShapeCriterionAstrology29"
        Me.LineShapeCriterionAstrology29.X1 = 47
        Me.LineShapeCriterionAstrology29.X2 = 556
        Me.LineShapeCriterionAstrology29.Y1 = 662
        Me.LineShapeCriterionAstrology29.Y2 = 662
        '
        'LineShapeCriterionAstrology15
        '
        Me.LineShapeCriterionAstrology15.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology15.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology15.Name = "LineShapeCriterionAstrology15"
        Me.LineShapeCriterionAstrology15.X1 = 47
        Me.LineShapeCriterionAstrology15.X2 = 556
        Me.LineShapeCriterionAstrology15.Y1 = 122
        Me.LineShapeCriterionAstrology15.Y2 = 122
        '
        'LineShapeCriterionAstrology16
        '
        Me.LineShapeCriterionAstrology16.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology16.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology16.Name = "LineShapeCriterionAstrology16"
        Me.LineShapeCriterionAstrology16.X1 = 47
        Me.LineShapeCriterionAstrology16.X2 = 556
        Me.LineShapeCriterionAstrology16.Y1 = 152
        Me.LineShapeCriterionAstrology16.Y2 = 152
        '
        'LineShapeCriterionAstrology17
        '
        Me.LineShapeCriterionAstrology17.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology17.Name = "LineShapeCriterionAstrology17"
        Me.LineShapeCriterionAstrology17.X1 = 47
        Me.LineShapeCriterionAstrology17.X2 = 556
        Me.LineShapeCriterionAstrology17.Y1 = 182
        Me.LineShapeCriterionAstrology17.Y2 = 182
        '
        'LineShapeCriterionAstrology1
        '
        Me.LineShapeCriterionAstrology1.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology1.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology1.Name = "LineShapeCriterionAstrology1"
        Me.LineShapeCriterionAstrology1.X1 = 47
        Me.LineShapeCriterionAstrology1.X2 = 556
        Me.LineShapeCriterionAstrology1.Y1 = 602
        Me.LineShapeCriterionAstrology1.Y2 = 602
        '
        'LineShapeCriterionAstrology20
        '
        Me.LineShapeCriterionAstrology20.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology20.Name = "LineShapeCriterionAstrology20"
        Me.LineShapeCriterionAstrology20.X1 = 47
        Me.LineShapeCriterionAstrology20.X2 = 556
        Me.LineShapeCriterionAstrology20.Y1 = 272
        Me.LineShapeCriterionAstrology20.Y2 = 272
        '
        'LineShapeCriterionAstrology19
        '
        Me.LineShapeCriterionAstrology19.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology19.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology19.Name = "LineShapeCriterionAstrology19"
        Me.LineShapeCriterionAstrology19.X1 = 47
        Me.LineShapeCriterionAstrology19.X2 = 556
        Me.LineShapeCriterionAstrology19.Y1 = 242
        Me.LineShapeCriterionAstrology19.Y2 = 242
        '
        'LineShapeCriterionAstrology18
        '
        Me.LineShapeCriterionAstrology18.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology18.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology18.Name = "LineShapeCriterionAstrology18"
        Me.LineShapeCriterionAstrology18.X1 = 47
        Me.LineShapeCriterionAstrology18.X2 = 556
        Me.LineShapeCriterionAstrology18.Y1 = 212
        Me.LineShapeCriterionAstrology18.Y2 = 212
        '
        'LineShapeCriterionAstrology25
        '
        Me.LineShapeCriterionAstrology25.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology25.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology25.Name = "LineShapeCriterionAstrology25"
        Me.LineShapeCriterionAstrology25.X1 = 47
        Me.LineShapeCriterionAstrology25.X2 = 556
        Me.LineShapeCriterionAstrology25.Y1 = 422
        Me.LineShapeCriterionAstrology25.Y2 = 422
        '
        'LineShapeCriterionAstrology26
        '
        Me.LineShapeCriterionAstrology26.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology26.Name = "LineShapeCriterionAstrology26"
        Me.LineShapeCriterionAstrology26.X1 = 47
        Me.LineShapeCriterionAstrology26.X2 = 556
        Me.LineShapeCriterionAstrology26.Y1 = 452
        Me.LineShapeCriterionAstrology26.Y2 = 452
        '
        'LineShapeCriterionAstrology27
        '
        Me.LineShapeCriterionAstrology27.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology27.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology27.Name = "LineShapeCriterionAstrology27"
        Me.LineShapeCriterionAstrology27.X1 = 47
        Me.LineShapeCriterionAstrology27.X2 = 556
        Me.LineShapeCriterionAstrology27.Y1 = 482
        Me.LineShapeCriterionAstrology27.Y2 = 482
        '
        'LineShapeCriterionAstrology24
        '
        Me.LineShapeCriterionAstrology24.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology24.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology24.Name = "LineShapeCriterionAstrology24"
        Me.LineShapeCriterionAstrology24.X1 = 47
        Me.LineShapeCriterionAstrology24.X2 = 556
        Me.LineShapeCriterionAstrology24.Y1 = 392
        Me.LineShapeCriterionAstrology24.Y2 = 392
        '
        'LineShapeCriterionAstrology23
        '
        Me.LineShapeCriterionAstrology23.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology23.Name = "LineShapeCriterionAstrology23"
        Me.LineShapeCriterionAstrology23.X1 = 47
        Me.LineShapeCriterionAstrology23.X2 = 556
        Me.LineShapeCriterionAstrology23.Y1 = 362
        Me.LineShapeCriterionAstrology23.Y2 = 362
        '
        'LineShapeCriterionAstrology22
        '
        Me.LineShapeCriterionAstrology22.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology22.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology22.Name = "LineShapeCriterionAstrology22"
        Me.LineShapeCriterionAstrology22.X1 = 47
        Me.LineShapeCriterionAstrology22.X2 = 556
        Me.LineShapeCriterionAstrology22.Y1 = 332
        Me.LineShapeCriterionAstrology22.Y2 = 332
        '
        'LineShapeCriterionAstrology21
        '
        Me.LineShapeCriterionAstrology21.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology21.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology21.Name = "LineShapeCriterionAstrology21"
        Me.LineShapeCriterionAstrology21.X1 = 47
        Me.LineShapeCriterionAstrology21.X2 = 556
        Me.LineShapeCriterionAstrology21.Y1 = 302
        Me.LineShapeCriterionAstrology21.Y2 = 302
        '
        'LineShapeCriterionAstrology3
        '
        Me.LineShapeCriterionAstrology3.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology3.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology3.Name = "LineShapeCriterionAstrology3"
        Me.LineShapeCriterionAstrology3.X1 = 47
        Me.LineShapeCriterionAstrology3.X2 = 556
        Me.LineShapeCriterionAstrology3.Y1 = 572
        Me.LineShapeCriterionAstrology3.Y2 = 572
        '
        'LineShapeCriterionAstrology4
        '
        Me.LineShapeCriterionAstrology4.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology4.Name = "LineShapeCriterionAstrology4"
        Me.LineShapeCriterionAstrology4.X1 = 47
        Me.LineShapeCriterionAstrology4.X2 = 556
        Me.LineShapeCriterionAstrology4.Y1 = 542
        Me.LineShapeCriterionAstrology4.Y2 = 542
        '
        'LineShapeCriterionAstrology5
        '
        Me.LineShapeCriterionAstrology5.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology5.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology5.Name = "LineShapeCriterionAstrology5"
        Me.LineShapeCriterionAstrology5.X1 = 47
        Me.LineShapeCriterionAstrology5.X2 = 556
        Me.LineShapeCriterionAstrology5.Y1 = 512
        Me.LineShapeCriterionAstrology5.Y2 = 512
        '
        'LineShapeCriterionAstrology9
        '
        Me.LineShapeCriterionAstrology9.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology9.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology9.Name = "LineShapeCriterionAstrology9"
        Me.LineShapeCriterionAstrology9.X1 = 215
        Me.LineShapeCriterionAstrology9.X2 = 215
        Me.LineShapeCriterionAstrology9.Y1 = 0
        Me.LineShapeCriterionAstrology9.Y2 = 782
        '
        'LineShapeCriterionAstrology10
        '
        Me.LineShapeCriterionAstrology10.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology10.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology10.Name = "LineShapeCriterionAstrology10"
        Me.LineShapeCriterionAstrology10.X1 = 154
        Me.LineShapeCriterionAstrology10.X2 = 154
        Me.LineShapeCriterionAstrology10.Y1 = 0
        Me.LineShapeCriterionAstrology10.Y2 = 782
        '
        'LineShapeCriterionAstrology11
        '
        Me.LineShapeCriterionAstrology11.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology11.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology11.Name = "LineShapeCriterionAstrology11"
        Me.LineShapeCriterionAstrology11.X1 = 93
        Me.LineShapeCriterionAstrology11.X2 = 93
        Me.LineShapeCriterionAstrology11.Y1 = 0
        Me.LineShapeCriterionAstrology11.Y2 = 782
        '
        'LineShapeCriterionAstrology32
        '
        Me.LineShapeCriterionAstrology32.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology32.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology32.Name = "LineShapeCriterionAstrology32"
        Me.LineShapeCriterionAstrology32.X1 = 47
        Me.LineShapeCriterionAstrology32.X2 = 556
        Me.LineShapeCriterionAstrology32.Y1 = 752
        Me.LineShapeCriterionAstrology32.Y2 = 752
        '
        'LineShapeCriterionAstrology28
        '
        Me.LineShapeCriterionAstrology28.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology28.Name = "LineShapeCriterionAstrology28"
        Me.LineShapeCriterionAstrology28.X1 = 47
        Me.LineShapeCriterionAstrology28.X2 = 556
        Me.LineShapeCriterionAstrology28.Y1 = 632
        Me.LineShapeCriterionAstrology28.Y2 = 632
        '
        'LineShapeCriterionAstrology31
        '
        Me.LineShapeCriterionAstrology31.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology31.Name = "LineShapeCriterionAstrology31"
        Me.LineShapeCriterionAstrology31.X1 = 47
        Me.LineShapeCriterionAstrology31.X2 = 556
        Me.LineShapeCriterionAstrology31.Y1 = 722
        Me.LineShapeCriterionAstrology31.Y2 = 722
        '
        'LineShapeCriterionAstrology30
        '
        Me.LineShapeCriterionAstrology30.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology30.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology30.Name = "LineShapeCriterionAstrology30"
        Me.LineShapeCriterionAstrology30.X1 = 47
        Me.LineShapeCriterionAstrology30.X2 = 556
        Me.LineShapeCriterionAstrology30.Y1 = 692
        Me.LineShapeCriterionAstrology30.Y2 = 692
        '
        'LineShapeCriterionAstrology33
        '
        Me.LineShapeCriterionAstrology33.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology33.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology33.Name = "LineShapeCriterionAstrology33"
        Me.LineShapeCriterionAstrology33.X1 = 47
        Me.LineShapeCriterionAstrology33.X2 = 556
        Me.LineShapeCriterionAstrology33.Y1 = 782
        Me.LineShapeCriterionAstrology33.Y2 = 782
        '
        'PanelKenthHoraSastrTable1
        '
        Me.PanelKenthHoraSastrTable1.BackColor = System.Drawing.Color.White
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.ButtonPrintImageKenthHoraSastrTable)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelProgrammer10)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrology1)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriWaiJorn)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriYYBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriYearJorn)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriMMBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriMonthJorn)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriDDBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriTT)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriTTBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriDD)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriYYLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriMM)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriMMLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.LabelCriterionAstrologyRasriYY)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriDDLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriWaiJornLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriTTLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriYearJornLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriMonthJornBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriMonthJornLang)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriYearJornBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.PictureBoxCriterionAstrologyRasriWaiJornBon)
        Me.PanelKenthHoraSastrTable1.Controls.Add(Me.ShapeContainer12)
        Me.PanelKenthHoraSastrTable1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelKenthHoraSastrTable1.Location = New System.Drawing.Point(0, 0)
        Me.PanelKenthHoraSastrTable1.Name = "PanelKenthHoraSastrTable1"
        Me.PanelKenthHoraSastrTable1.Size = New System.Drawing.Size(560, 160)
        Me.PanelKenthHoraSastrTable1.TabIndex = 785
        '
        'ButtonPrintImageKenthHoraSastrTable
        '
        Me.ButtonPrintImageKenthHoraSastrTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintImageKenthHoraSastrTable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ButtonPrintImageKenthHoraSastrTable.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPrintImageKenthHoraSastrTable.Location = New System.Drawing.Point(690, 0)
        Me.ButtonPrintImageKenthHoraSastrTable.Name = "ButtonPrintImageKenthHoraSastrTable"
        Me.ButtonPrintImageKenthHoraSastrTable.Size = New System.Drawing.Size(36, 34)
        Me.ButtonPrintImageKenthHoraSastrTable.TabIndex = 687
        Me.ToolTipDestiny.SetToolTip(Me.ButtonPrintImageKenthHoraSastrTable, "บันทึกรูปภาพ")
        Me.ButtonPrintImageKenthHoraSastrTable.UseVisualStyleBackColor = True
        Me.ButtonPrintImageKenthHoraSastrTable.Visible = False
        '
        'LabelProgrammer10
        '
        Me.LabelProgrammer10.AutoSize = True
        Me.LabelProgrammer10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelProgrammer10.Location = New System.Drawing.Point(0, 0)
        Me.LabelProgrammer10.Name = "LabelProgrammer10"
        Me.LabelProgrammer10.Size = New System.Drawing.Size(249, 13)
        Me.LabelProgrammer10.TabIndex = 576
        Me.LabelProgrammer10.Text = "โปรแกรมโดย นายสมมติ ใจดี ศิษย์รุ่นที่ 27"
        '
        'LabelCriterionAstrology1
        '
        Me.LabelCriterionAstrology1.AutoSize = True
        Me.LabelCriterionAstrology1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrology1.ForeColor = System.Drawing.Color.Blue
        Me.LabelCriterionAstrology1.Location = New System.Drawing.Point(34, 29)
        Me.LabelCriterionAstrology1.Name = "LabelCriterionAstrology1"
        Me.LabelCriterionAstrology1.Size = New System.Drawing.Size(191, 23)
        Me.LabelCriterionAstrology1.TabIndex = 70
        Me.LabelCriterionAstrology1.Text = "เกณฑ์โหราศาสตร์จีน"
        '
        'LabelCriterionAstrologyRasriWaiJorn
        '
        Me.LabelCriterionAstrologyRasriWaiJorn.AutoSize = True
        Me.LabelCriterionAstrologyRasriWaiJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriWaiJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCriterionAstrologyRasriWaiJorn.Location = New System.Drawing.Point(292, 68)
        Me.LabelCriterionAstrologyRasriWaiJorn.Name = "LabelCriterionAstrologyRasriWaiJorn"
        Me.LabelCriterionAstrologyRasriWaiJorn.Size = New System.Drawing.Size(38, 18)
        Me.LabelCriterionAstrologyRasriWaiJorn.TabIndex = 526
        Me.LabelCriterionAstrologyRasriWaiJorn.Text = "วัยจร"
        '
        'PictureBoxCriterionAstrologyRasriYYBon
        '
        Me.PictureBoxCriterionAstrologyRasriYYBon.Location = New System.Drawing.Point(232, 97)
        Me.PictureBoxCriterionAstrologyRasriYYBon.Name = "PictureBoxCriterionAstrologyRasriYYBon"
        Me.PictureBoxCriterionAstrologyRasriYYBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriYYBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriYYBon.TabIndex = 506
        Me.PictureBoxCriterionAstrologyRasriYYBon.TabStop = False
        '
        'LabelCriterionAstrologyRasriYearJorn
        '
        Me.LabelCriterionAstrologyRasriYearJorn.AutoSize = True
        Me.LabelCriterionAstrologyRasriYearJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriYearJorn.ForeColor = System.Drawing.Color.Black
        Me.LabelCriterionAstrologyRasriYearJorn.Location = New System.Drawing.Point(362, 68)
        Me.LabelCriterionAstrologyRasriYearJorn.Name = "LabelCriterionAstrologyRasriYearJorn"
        Me.LabelCriterionAstrologyRasriYearJorn.Size = New System.Drawing.Size(31, 18)
        Me.LabelCriterionAstrologyRasriYearJorn.TabIndex = 525
        Me.LabelCriterionAstrologyRasriYearJorn.Text = "ปีจร"
        '
        'PictureBoxCriterionAstrologyRasriMMBon
        '
        Me.PictureBoxCriterionAstrologyRasriMMBon.Location = New System.Drawing.Point(171, 97)
        Me.PictureBoxCriterionAstrologyRasriMMBon.Name = "PictureBoxCriterionAstrologyRasriMMBon"
        Me.PictureBoxCriterionAstrologyRasriMMBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriMMBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriMMBon.TabIndex = 507
        Me.PictureBoxCriterionAstrologyRasriMMBon.TabStop = False
        '
        'LabelCriterionAstrologyRasriMonthJorn
        '
        Me.LabelCriterionAstrologyRasriMonthJorn.AutoSize = True
        Me.LabelCriterionAstrologyRasriMonthJorn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriMonthJorn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCriterionAstrologyRasriMonthJorn.Location = New System.Drawing.Point(416, 68)
        Me.LabelCriterionAstrologyRasriMonthJorn.Name = "LabelCriterionAstrologyRasriMonthJorn"
        Me.LabelCriterionAstrologyRasriMonthJorn.Size = New System.Drawing.Size(54, 18)
        Me.LabelCriterionAstrologyRasriMonthJorn.TabIndex = 524
        Me.LabelCriterionAstrologyRasriMonthJorn.Text = "เดือนจร"
        '
        'PictureBoxCriterionAstrologyRasriDDBon
        '
        Me.PictureBoxCriterionAstrologyRasriDDBon.Location = New System.Drawing.Point(110, 97)
        Me.PictureBoxCriterionAstrologyRasriDDBon.Name = "PictureBoxCriterionAstrologyRasriDDBon"
        Me.PictureBoxCriterionAstrologyRasriDDBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriDDBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriDDBon.TabIndex = 508
        Me.PictureBoxCriterionAstrologyRasriDDBon.TabStop = False
        '
        'LabelCriterionAstrologyRasriTT
        '
        Me.LabelCriterionAstrologyRasriTT.AutoSize = True
        Me.LabelCriterionAstrologyRasriTT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriTT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCriterionAstrologyRasriTT.Location = New System.Drawing.Point(34, 68)
        Me.LabelCriterionAstrologyRasriTT.Name = "LabelCriterionAstrologyRasriTT"
        Me.LabelCriterionAstrologyRasriTT.Size = New System.Drawing.Size(56, 18)
        Me.LabelCriterionAstrologyRasriTT.TabIndex = 523
        Me.LabelCriterionAstrologyRasriTT.Text = "ยามเกิด"
        '
        'PictureBoxCriterionAstrologyRasriTTBon
        '
        Me.PictureBoxCriterionAstrologyRasriTTBon.Location = New System.Drawing.Point(49, 97)
        Me.PictureBoxCriterionAstrologyRasriTTBon.Name = "PictureBoxCriterionAstrologyRasriTTBon"
        Me.PictureBoxCriterionAstrologyRasriTTBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriTTBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriTTBon.TabIndex = 509
        Me.PictureBoxCriterionAstrologyRasriTTBon.TabStop = False
        '
        'LabelCriterionAstrologyRasriDD
        '
        Me.LabelCriterionAstrologyRasriDD.AutoSize = True
        Me.LabelCriterionAstrologyRasriDD.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriDD.ForeColor = System.Drawing.Color.Black
        Me.LabelCriterionAstrologyRasriDD.Location = New System.Drawing.Point(100, 68)
        Me.LabelCriterionAstrologyRasriDD.Name = "LabelCriterionAstrologyRasriDD"
        Me.LabelCriterionAstrologyRasriDD.Size = New System.Drawing.Size(47, 18)
        Me.LabelCriterionAstrologyRasriDD.TabIndex = 522
        Me.LabelCriterionAstrologyRasriDD.Text = "วันเกิด"
        '
        'PictureBoxCriterionAstrologyRasriYYLang
        '
        Me.PictureBoxCriterionAstrologyRasriYYLang.Location = New System.Drawing.Point(232, 130)
        Me.PictureBoxCriterionAstrologyRasriYYLang.Name = "PictureBoxCriterionAstrologyRasriYYLang"
        Me.PictureBoxCriterionAstrologyRasriYYLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriYYLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriYYLang.TabIndex = 510
        Me.PictureBoxCriterionAstrologyRasriYYLang.TabStop = False
        '
        'LabelCriterionAstrologyRasriMM
        '
        Me.LabelCriterionAstrologyRasriMM.AutoSize = True
        Me.LabelCriterionAstrologyRasriMM.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriMM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelCriterionAstrologyRasriMM.Location = New System.Drawing.Point(153, 68)
        Me.LabelCriterionAstrologyRasriMM.Name = "LabelCriterionAstrologyRasriMM"
        Me.LabelCriterionAstrologyRasriMM.Size = New System.Drawing.Size(63, 18)
        Me.LabelCriterionAstrologyRasriMM.TabIndex = 521
        Me.LabelCriterionAstrologyRasriMM.Text = "เดือนเกิด"
        '
        'PictureBoxCriterionAstrologyRasriMMLang
        '
        Me.PictureBoxCriterionAstrologyRasriMMLang.Location = New System.Drawing.Point(171, 130)
        Me.PictureBoxCriterionAstrologyRasriMMLang.Name = "PictureBoxCriterionAstrologyRasriMMLang"
        Me.PictureBoxCriterionAstrologyRasriMMLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriMMLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriMMLang.TabIndex = 511
        Me.PictureBoxCriterionAstrologyRasriMMLang.TabStop = False
        '
        'LabelCriterionAstrologyRasriYY
        '
        Me.LabelCriterionAstrologyRasriYY.AutoSize = True
        Me.LabelCriterionAstrologyRasriYY.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelCriterionAstrologyRasriYY.ForeColor = System.Drawing.Color.Black
        Me.LabelCriterionAstrologyRasriYY.Location = New System.Drawing.Point(225, 68)
        Me.LabelCriterionAstrologyRasriYY.Name = "LabelCriterionAstrologyRasriYY"
        Me.LabelCriterionAstrologyRasriYY.Size = New System.Drawing.Size(40, 18)
        Me.LabelCriterionAstrologyRasriYY.TabIndex = 520
        Me.LabelCriterionAstrologyRasriYY.Text = "ปีเกิด"
        '
        'PictureBoxCriterionAstrologyRasriDDLang
        '
        Me.PictureBoxCriterionAstrologyRasriDDLang.Location = New System.Drawing.Point(110, 130)
        Me.PictureBoxCriterionAstrologyRasriDDLang.Name = "PictureBoxCriterionAstrologyRasriDDLang"
        Me.PictureBoxCriterionAstrologyRasriDDLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriDDLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriDDLang.TabIndex = 512
        Me.PictureBoxCriterionAstrologyRasriDDLang.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriWaiJornLang
        '
        Me.PictureBoxCriterionAstrologyRasriWaiJornLang.Location = New System.Drawing.Point(298, 130)
        Me.PictureBoxCriterionAstrologyRasriWaiJornLang.Name = "PictureBoxCriterionAstrologyRasriWaiJornLang"
        Me.PictureBoxCriterionAstrologyRasriWaiJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriWaiJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriWaiJornLang.TabIndex = 519
        Me.PictureBoxCriterionAstrologyRasriWaiJornLang.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriTTLang
        '
        Me.PictureBoxCriterionAstrologyRasriTTLang.Location = New System.Drawing.Point(49, 130)
        Me.PictureBoxCriterionAstrologyRasriTTLang.Name = "PictureBoxCriterionAstrologyRasriTTLang"
        Me.PictureBoxCriterionAstrologyRasriTTLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriTTLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriTTLang.TabIndex = 513
        Me.PictureBoxCriterionAstrologyRasriTTLang.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriYearJornLang
        '
        Me.PictureBoxCriterionAstrologyRasriYearJornLang.Location = New System.Drawing.Point(364, 130)
        Me.PictureBoxCriterionAstrologyRasriYearJornLang.Name = "PictureBoxCriterionAstrologyRasriYearJornLang"
        Me.PictureBoxCriterionAstrologyRasriYearJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriYearJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriYearJornLang.TabIndex = 518
        Me.PictureBoxCriterionAstrologyRasriYearJornLang.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriMonthJornBon
        '
        Me.PictureBoxCriterionAstrologyRasriMonthJornBon.Location = New System.Drawing.Point(430, 97)
        Me.PictureBoxCriterionAstrologyRasriMonthJornBon.Name = "PictureBoxCriterionAstrologyRasriMonthJornBon"
        Me.PictureBoxCriterionAstrologyRasriMonthJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriMonthJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriMonthJornBon.TabIndex = 514
        Me.PictureBoxCriterionAstrologyRasriMonthJornBon.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriMonthJornLang
        '
        Me.PictureBoxCriterionAstrologyRasriMonthJornLang.Location = New System.Drawing.Point(430, 130)
        Me.PictureBoxCriterionAstrologyRasriMonthJornLang.Name = "PictureBoxCriterionAstrologyRasriMonthJornLang"
        Me.PictureBoxCriterionAstrologyRasriMonthJornLang.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriMonthJornLang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriMonthJornLang.TabIndex = 517
        Me.PictureBoxCriterionAstrologyRasriMonthJornLang.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriYearJornBon
        '
        Me.PictureBoxCriterionAstrologyRasriYearJornBon.Location = New System.Drawing.Point(364, 97)
        Me.PictureBoxCriterionAstrologyRasriYearJornBon.Name = "PictureBoxCriterionAstrologyRasriYearJornBon"
        Me.PictureBoxCriterionAstrologyRasriYearJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriYearJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriYearJornBon.TabIndex = 515
        Me.PictureBoxCriterionAstrologyRasriYearJornBon.TabStop = False
        '
        'PictureBoxCriterionAstrologyRasriWaiJornBon
        '
        Me.PictureBoxCriterionAstrologyRasriWaiJornBon.Location = New System.Drawing.Point(298, 97)
        Me.PictureBoxCriterionAstrologyRasriWaiJornBon.Name = "PictureBoxCriterionAstrologyRasriWaiJornBon"
        Me.PictureBoxCriterionAstrologyRasriWaiJornBon.Size = New System.Drawing.Size(26, 26)
        Me.PictureBoxCriterionAstrologyRasriWaiJornBon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCriterionAstrologyRasriWaiJornBon.TabIndex = 516
        Me.PictureBoxCriterionAstrologyRasriWaiJornBon.TabStop = False
        '
        'ShapeContainer12
        '
        Me.ShapeContainer12.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer12.Name = "ShapeContainer12"
        Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeCriterionAstrology39, Me.LineShapeCriterionAstrology38, Me.LineShapeCriterionAstrology37, Me.LineShapeCriterionAstrology36, Me.LineShapeCriterionAstrology34, Me.LineShapeCriterionAstrology35, Me.LineShapeCriterionAstrology6})
        Me.ShapeContainer12.Size = New System.Drawing.Size(560, 160)
        Me.ShapeContainer12.TabIndex = 577
        Me.ShapeContainer12.TabStop = False
        '
        'LineShapeCriterionAstrology39
        '
        Me.LineShapeCriterionAstrology39.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology39.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology39.Name = "LineShapeCriterionAstrology39"
        Me.LineShapeCriterionAstrology39.X1 = 93
        Me.LineShapeCriterionAstrology39.X2 = 93
        Me.LineShapeCriterionAstrology39.Y1 = 95
        Me.LineShapeCriterionAstrology39.Y2 = 159
        '
        'LineShapeCriterionAstrology38
        '
        Me.LineShapeCriterionAstrology38.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology38.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology38.Name = "LineShapeCriterionAstrology38"
        Me.LineShapeCriterionAstrology38.X1 = 154
        Me.LineShapeCriterionAstrology38.X2 = 154
        Me.LineShapeCriterionAstrology38.Y1 = 95
        Me.LineShapeCriterionAstrology38.Y2 = 159
        '
        'LineShapeCriterionAstrology37
        '
        Me.LineShapeCriterionAstrology37.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology37.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology37.Name = "LineShapeCriterionAstrology37"
        Me.LineShapeCriterionAstrology37.X1 = 215
        Me.LineShapeCriterionAstrology37.X2 = 215
        Me.LineShapeCriterionAstrology37.Y1 = 95
        Me.LineShapeCriterionAstrology37.Y2 = 159
        '
        'LineShapeCriterionAstrology36
        '
        Me.LineShapeCriterionAstrology36.BorderColor = System.Drawing.Color.Gray
        Me.LineShapeCriterionAstrology36.Name = "LineShapeCriterionAstrology36"
        Me.LineShapeCriterionAstrology36.X1 = 278
        Me.LineShapeCriterionAstrology36.X2 = 278
        Me.LineShapeCriterionAstrology36.Y1 = 70
        Me.LineShapeCriterionAstrology36.Y2 = 159
        '
        'LineShapeCriterionAstrology34
        '
        Me.LineShapeCriterionAstrology34.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology34.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology34.Name = "LineShapeCriterionAstrology34"
        Me.LineShapeCriterionAstrology34.X1 = 410
        Me.LineShapeCriterionAstrology34.X2 = 410
        Me.LineShapeCriterionAstrology34.Y1 = 95
        Me.LineShapeCriterionAstrology34.Y2 = 159
        '
        'LineShapeCriterionAstrology35
        '
        Me.LineShapeCriterionAstrology35.BorderColor = System.Drawing.Color.LightGray
        Me.LineShapeCriterionAstrology35.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology35.Name = "LineShapeCriterionAstrology35"
        Me.LineShapeCriterionAstrology35.X1 = 344
        Me.LineShapeCriterionAstrology35.X2 = 344
        Me.LineShapeCriterionAstrology35.Y1 = 95
        Me.LineShapeCriterionAstrology35.Y2 = 159
        '
        'LineShapeCriterionAstrology6
        '
        Me.LineShapeCriterionAstrology6.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShapeCriterionAstrology6.Name = "LineShapeCriterionAstrology6"
        Me.LineShapeCriterionAstrology6.X1 = 47
        Me.LineShapeCriterionAstrology6.X2 = 556
        Me.LineShapeCriterionAstrology6.Y1 = 159
        Me.LineShapeCriterionAstrology6.Y2 = 159
        '
        'TabPageKenthHoraSastrList
        '
        Me.TabPageKenthHoraSastrList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageKenthHoraSastrList.Controls.Add(Me.PanelKenthHoraSastrList)
        Me.TabPageKenthHoraSastrList.Location = New System.Drawing.Point(4, 106)
        Me.TabPageKenthHoraSastrList.Name = "TabPageKenthHoraSastrList"
    End Sub

End Class
