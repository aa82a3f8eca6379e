<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDisplayDestiny
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDisplayDestiny))
        Me.LabelDestinyDisplayShowBalance = New System.Windows.Forms.Label()
        Me.LabelDestinyDisplayShowThermometer = New System.Windows.Forms.Label()
        Me.LabelDestinyDisplayShowBalanceBriWar = New System.Windows.Forms.Label()
        Me.LabelDestinyDisplayShowBalanceDiThi = New System.Windows.Forms.Label()
        Me.PictureBoxDestinyDisplayShowBalance = New System.Windows.Forms.PictureBox()
        Me.PictureBoxDestinyDisplayShowThermometer = New System.Windows.Forms.PictureBox()
        Me.LineShapeDisplayDestiny5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PictureBoxDisplayDestinyClose = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShapeDisplayDestiny4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShapeDisplayDestiny3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShapeDisplayDestiny2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShapeDisplayDestiny1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        CType(Me.PictureBoxDestinyDisplayShowBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDestinyDisplayShowThermometer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDisplayDestinyClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelDestinyDisplayShowBalance
        '
        Me.LabelDestinyDisplayShowBalance.AutoSize = True
        Me.LabelDestinyDisplayShowBalance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyDisplayShowBalance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LabelDestinyDisplayShowBalance.Location = New System.Drawing.Point(140, 20)
        Me.LabelDestinyDisplayShowBalance.Name = "LabelDestinyDisplayShowBalance"
        Me.LabelDestinyDisplayShowBalance.Size = New System.Drawing.Size(62, 13)
        Me.LabelDestinyDisplayShowBalance.TabIndex = 6
        Me.LabelDestinyDisplayShowBalance.Text = "น้ำหนักดวง"
        '
        'LabelDestinyDisplayShowThermometer
        '
        Me.LabelDestinyDisplayShowThermometer.AutoSize = True
        Me.LabelDestinyDisplayShowThermometer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyDisplayShowThermometer.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LabelDestinyDisplayShowThermometer.Location = New System.Drawing.Point(17, 20)
        Me.LabelDestinyDisplayShowThermometer.Name = "LabelDestinyDisplayShowThermometer"
        Me.LabelDestinyDisplayShowThermometer.Size = New System.Drawing.Size(68, 13)
        Me.LabelDestinyDisplayShowThermometer.TabIndex = 5
        Me.LabelDestinyDisplayShowThermometer.Text = "อุณหภูมิดวง"
        '
        'LabelDestinyDisplayShowBalanceBriWar
        '
        Me.LabelDestinyDisplayShowBalanceBriWar.AutoSize = True
        Me.LabelDestinyDisplayShowBalanceBriWar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyDisplayShowBalanceBriWar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDestinyDisplayShowBalanceBriWar.Location = New System.Drawing.Point(192, 112)
        Me.LabelDestinyDisplayShowBalanceBriWar.Name = "LabelDestinyDisplayShowBalanceBriWar"
        Me.LabelDestinyDisplayShowBalanceBriWar.Size = New System.Drawing.Size(39, 13)
        Me.LabelDestinyDisplayShowBalanceBriWar.TabIndex = 3
        Me.LabelDestinyDisplayShowBalanceBriWar.Text = "บริวาร"
        '
        'LabelDestinyDisplayShowBalanceDiThi
        '
        Me.LabelDestinyDisplayShowBalanceDiThi.AutoSize = True
        Me.LabelDestinyDisplayShowBalanceDiThi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelDestinyDisplayShowBalanceDiThi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDestinyDisplayShowBalanceDiThi.Location = New System.Drawing.Point(128, 112)
        Me.LabelDestinyDisplayShowBalanceDiThi.Name = "LabelDestinyDisplayShowBalanceDiThi"
        Me.LabelDestinyDisplayShowBalanceDiThi.Size = New System.Drawing.Size(22, 13)
        Me.LabelDestinyDisplayShowBalanceDiThi.TabIndex = 2
        Me.LabelDestinyDisplayShowBalanceDiThi.Text = "ดิถี"
        '
        'PictureBoxDestinyDisplayShowBalance
        '
        Me.PictureBoxDestinyDisplayShowBalance.Location = New System.Drawing.Point(121, 38)
        Me.PictureBoxDestinyDisplayShowBalance.Name = "PictureBoxDestinyDisplayShowBalance"
        Me.PictureBoxDestinyDisplayShowBalance.Size = New System.Drawing.Size(106, 80)
        Me.PictureBoxDestinyDisplayShowBalance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDestinyDisplayShowBalance.TabIndex = 1
        Me.PictureBoxDestinyDisplayShowBalance.TabStop = False
        '
        'PictureBoxDestinyDisplayShowThermometer
        '
        Me.PictureBoxDestinyDisplayShowThermometer.Location = New System.Drawing.Point(33, 38)
        Me.PictureBoxDestinyDisplayShowThermometer.Name = "PictureBoxDestinyDisplayShowThermometer"
        Me.PictureBoxDestinyDisplayShowThermometer.Size = New System.Drawing.Size(37, 80)
        Me.PictureBoxDestinyDisplayShowThermometer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDestinyDisplayShowThermometer.TabIndex = 0
        Me.PictureBoxDestinyDisplayShowThermometer.TabStop = False
        '
        'LineShapeDisplayDestiny5
        '
        Me.LineShapeDisplayDestiny5.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.LineShapeDisplayDestiny5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShapeDisplayDestiny5.Name = "LineShapeDisplayDestiny5"
        Me.LineShapeDisplayDestiny5.SelectionColor = System.Drawing.SystemColors.Control
        Me.LineShapeDisplayDestiny5.X1 = 98
        Me.LineShapeDisplayDestiny5.X2 = 98
        Me.LineShapeDisplayDestiny5.Y1 = 7
        Me.LineShapeDisplayDestiny5.Y2 = 135
        '
        'PictureBoxDisplayDestinyClose
        '
        Me.PictureBoxDisplayDestinyClose.Image = CType(resources.GetObject("PictureBoxDisplayDestinyClose.Image"), System.Drawing.Image)
        Me.PictureBoxDisplayDestinyClose.Location = New System.Drawing.Point(235, 8)
        Me.PictureBoxDisplayDestinyClose.Name = "PictureBoxDisplayDestinyClose"
        Me.PictureBoxDisplayDestinyClose.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxDisplayDestinyClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxDisplayDestinyClose.TabIndex = 507
        Me.PictureBoxDisplayDestinyClose.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShapeDisplayDestiny4, Me.LineShapeDisplayDestiny3, Me.LineShapeDisplayDestiny2, Me.LineShapeDisplayDestiny1, Me.LineShapeDisplayDestiny5})
        Me.ShapeContainer1.Size = New System.Drawing.Size(275, 142)
        Me.ShapeContainer1.TabIndex = 508
        Me.ShapeContainer1.TabStop = False
        '
        'LineShapeDisplayDestiny4
        '
        Me.LineShapeDisplayDestiny4.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.LineShapeDisplayDestiny4.BorderWidth = 4
        Me.LineShapeDisplayDestiny4.Name = "LineShapeDisplayDestiny4"
        Me.LineShapeDisplayDestiny4.X1 = 272
        Me.LineShapeDisplayDestiny4.X2 = 272
        Me.LineShapeDisplayDestiny4.Y1 = 3
        Me.LineShapeDisplayDestiny4.Y2 = 141
        '
        'LineShapeDisplayDestiny3
        '
        Me.LineShapeDisplayDestiny3.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.LineShapeDisplayDestiny3.BorderWidth = 4
        Me.LineShapeDisplayDestiny3.Name = "LineShapeDisplayDestiny3"
        Me.LineShapeDisplayDestiny3.X1 = 2
        Me.LineShapeDisplayDestiny3.X2 = 272
        Me.LineShapeDisplayDestiny3.Y1 = 139
        Me.LineShapeDisplayDestiny3.Y2 = 139
        '
        'LineShapeDisplayDestiny2
        '
        Me.LineShapeDisplayDestiny2.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.LineShapeDisplayDestiny2.BorderWidth = 4
        Me.LineShapeDisplayDestiny2.Name = "LineShapeDisplayDestiny2"
        Me.LineShapeDisplayDestiny2.X1 = 1
        Me.LineShapeDisplayDestiny2.X2 = 1
        Me.LineShapeDisplayDestiny2.Y1 = 0
        Me.LineShapeDisplayDestiny2.Y2 = 141
        '
        'LineShapeDisplayDestiny1
        '
        Me.LineShapeDisplayDestiny1.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.LineShapeDisplayDestiny1.BorderWidth = 4
        Me.LineShapeDisplayDestiny1.Name = "LineShapeDisplayDestiny1"
        Me.LineShapeDisplayDestiny1.X1 = 2
        Me.LineShapeDisplayDestiny1.X2 = 274
        Me.LineShapeDisplayDestiny1.Y1 = 2
        Me.LineShapeDisplayDestiny1.Y2 = 2
        '
        'FormDisplayDestiny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(275, 142)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelDestinyDisplayShowBalanceDiThi)
        Me.Controls.Add(Me.PictureBoxDisplayDestinyClose)
        Me.Controls.Add(Me.LabelDestinyDisplayShowBalance)
        Me.Controls.Add(Me.LabelDestinyDisplayShowThermometer)
        Me.Controls.Add(Me.LabelDestinyDisplayShowBalanceBriWar)
        Me.Controls.Add(Me.PictureBoxDestinyDisplayShowBalance)
        Me.Controls.Add(Me.PictureBoxDestinyDisplayShowThermometer)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(303, 87)
        Me.Name = "FormDisplayDestiny"
        Me.Opacity = 0.8R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormDisplayDestiny"
        Me.TopMost = True
        CType(Me.PictureBoxDestinyDisplayShowBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDestinyDisplayShowThermometer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDisplayDestinyClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelDestinyDisplayShowBalance As System.Windows.Forms.Label
    Friend WithEvents LabelDestinyDisplayShowThermometer As System.Windows.Forms.Label
    Friend WithEvents LabelDestinyDisplayShowBalanceBriWar As System.Windows.Forms.Label
    Friend WithEvents LabelDestinyDisplayShowBalanceDiThi As System.Windows.Forms.Label
    Friend WithEvents PictureBoxDestinyDisplayShowBalance As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDestinyDisplayShowThermometer As System.Windows.Forms.PictureBox
    Friend WithEvents LineShapeDisplayDestiny5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBoxDisplayDestinyClose As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShapeDisplayDestiny4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShapeDisplayDestiny3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShapeDisplayDestiny2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShapeDisplayDestiny1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
