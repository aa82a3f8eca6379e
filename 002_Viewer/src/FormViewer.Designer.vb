<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormViewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormViewer))
        Me.PictureBoxViewer = New System.Windows.Forms.PictureBox()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SaveFileDialogPrintImage = New System.Windows.Forms.SaveFileDialog()
        Me.FlowLayoutPanelControlViewer = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelControlViewer = New System.Windows.Forms.Panel()
        Me.PanelLine = New System.Windows.Forms.Panel()
        CType(Me.PictureBoxViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanelControlViewer.SuspendLayout()
        Me.PanelControlViewer.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBoxViewer
        '
        Me.PictureBoxViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxViewer.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxViewer.Name = "PictureBoxViewer"
        Me.PictureBoxViewer.Size = New System.Drawing.Size(921, 700)
        Me.PictureBoxViewer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxViewer.TabIndex = 1
        Me.PictureBoxViewer.TabStop = False
        '
        'ButtonPrint
        '
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrint.ForeColor = System.Drawing.Color.AliceBlue
        Me.ButtonPrint.Image = CType(resources.GetObject("ButtonPrint.Image"), System.Drawing.Image)
        Me.ButtonPrint.Location = New System.Drawing.Point(3, 445)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(80, 80)
        Me.ButtonPrint.TabIndex = 0
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSave.ForeColor = System.Drawing.Color.AliceBlue
        Me.ButtonSave.Image = CType(resources.GetObject("ButtonSave.Image"), System.Drawing.Image)
        Me.ButtonSave.Location = New System.Drawing.Point(3, 531)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(80, 80)
        Me.ButtonSave.TabIndex = 1
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.ForeColor = System.Drawing.Color.AliceBlue
        Me.ButtonClose.Image = CType(resources.GetObject("ButtonClose.Image"), System.Drawing.Image)
        Me.ButtonClose.Location = New System.Drawing.Point(3, 617)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 80)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'SaveFileDialogPrintImage
        '
        Me.SaveFileDialogPrintImage.DefaultExt = "bmp"
        Me.SaveFileDialogPrintImage.FileName = "Image.bmp"
        Me.SaveFileDialogPrintImage.Title = "Save"
        '
        'FlowLayoutPanelControlViewer
        '
        Me.FlowLayoutPanelControlViewer.BackColor = System.Drawing.Color.AliceBlue
        Me.FlowLayoutPanelControlViewer.Controls.Add(Me.ButtonClose)
        Me.FlowLayoutPanelControlViewer.Controls.Add(Me.ButtonSave)
        Me.FlowLayoutPanelControlViewer.Controls.Add(Me.ButtonPrint)
        Me.FlowLayoutPanelControlViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanelControlViewer.FlowDirection = System.Windows.Forms.FlowDirection.BottomUp
        Me.FlowLayoutPanelControlViewer.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanelControlViewer.Name = "FlowLayoutPanelControlViewer"
        Me.FlowLayoutPanelControlViewer.Size = New System.Drawing.Size(86, 700)
        Me.FlowLayoutPanelControlViewer.TabIndex = 3
        '
        'PanelControlViewer
        '
        Me.PanelControlViewer.Controls.Add(Me.FlowLayoutPanelControlViewer)
        Me.PanelControlViewer.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControlViewer.Location = New System.Drawing.Point(922, 0)
        Me.PanelControlViewer.Name = "PanelControlViewer"
        Me.PanelControlViewer.Size = New System.Drawing.Size(86, 700)
        Me.PanelControlViewer.TabIndex = 4
        '
        'PanelLine
        '
        Me.PanelLine.BackColor = System.Drawing.Color.Gray
        Me.PanelLine.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelLine.Location = New System.Drawing.Point(921, 0)
        Me.PanelLine.Name = "PanelLine"
        Me.PanelLine.Size = New System.Drawing.Size(1, 700)
        Me.PanelLine.TabIndex = 5
        '
        'FormViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 700)
        Me.Controls.Add(Me.PictureBoxViewer)
        Me.Controls.Add(Me.PanelLine)
        Me.Controls.Add(Me.PanelControlViewer)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormViewer"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Viewer"
        CType(Me.PictureBoxViewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanelControlViewer.ResumeLayout(False)
        Me.PanelControlViewer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBoxViewer As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialogPrintImage As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FlowLayoutPanelControlViewer As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelControlViewer As System.Windows.Forms.Panel
    Friend WithEvents PanelLine As System.Windows.Forms.Panel

End Class
