''' <summary>
''' Shows a bitmap stored on a data drive and lets the user print it or save a copy. On load,
''' RunAsDrive sets _RunAsDrive by trying D: to H: in the order the system lists them, skipping
''' CD-ROM drives and keeping the first where a test file can be written, else C:. Load then opens
''' RALSAVOOffice\Image.bmp from that drive or closes the form. Printing copies the picture box's
''' on-screen pixels into a bitmap with GDI BitBlt and centres it on one page. Printing and saving
''' both close the form afterwards.
''' </summary>
Public Class FormViewer
    ''' <summary>
    ''' Root prefix, with trailing backslash, that every data path here is built on; it stays C:\
    ''' until RunAsDrive replaces it.
    ''' </summary>
    Dim _RunAsDrive As String = "C:\"

    Private Declare Auto Function BitBlt Lib "gdi32.dll" _
    (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean

    Dim m_PrintBitmap As Bitmap
    ''' <summary>
    ''' GDI raster operation that copies source pixels to the destination unchanged.
    ''' </summary>
    Const SRCCOPY As Integer = 13369376
    ''' <summary>
    ''' Declared WithEvents so each new PrintDocument assigned here is wired to the PrintPage
    ''' handler below.
    ''' </summary>
    Private WithEvents m_PrintDocument As Printing.PrintDocument
    ''' <summary>
    ''' me_gr and bm are set by ButtonPrint_Click, and GetFormImage reads both, so they must be
    ''' assigned before it runs.
    ''' </summary>
    Dim me_gr As Graphics
    Dim bm As Bitmap

    ''' <summary>
    ''' Blits the screen pixels behind me_gr into bm at the origin and returns the same bm object.
    ''' </summary>
    Private Function GetFormImage() As Bitmap
        Dim me_gr2 As Graphics = Graphics.FromImage(bm)
        Dim dc1 As IntPtr = me_gr2.GetHdc
        Dim dc2 As IntPtr = me_gr.GetHdc

        BitBlt(dc1, 0, 0, Me.ClientSize.Width, Me.ClientSize.Height, dc2, 0, 0, SRCCOPY)

        ' A Graphics cannot be drawn with again until its device context is released; release runs
        ' in reverse order of acquisition.
        me_gr.ReleaseHdc(dc2)
        me_gr2.ReleaseHdc(dc1)
        Return bm
    End Function

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        ' Centres the bitmap inside the margins with integer division, e.g. margin X 100, width
        ' 650 and a 450-pixel bitmap give 100 + 200 \ 2 = 200; a bitmap wider than the margins
        ' gets a negative offset and starts left of the margin.
        Dim w As Integer = e.MarginBounds.X + (e.MarginBounds.Width - m_PrintBitmap.Width) \ 2
        Dim h As Integer = e.MarginBounds.Y + (e.MarginBounds.Height - m_PrintBitmap.Height) \ 2
        e.Graphics.DrawImage(m_PrintBitmap, w, h)
        ' Only one page is ever printed.
        e.HasMorePages = False
    End Sub

    ' การระบุไดร์ฟและตรวจสอบสิทธิ์
    Public Function ListAllDrives() As String()
        ' กำหนดตัวแปรเป็น Array เพื่อรับไดร์ฟทั้งหมด
        Dim Drives As String()
        ' เก็บค่าไดร์ฟทั้งหมด
        Drives = IO.Directory.GetLogicalDrives
        ' Return ไดร์ฟกลับไป
        Return Drives
    End Function

    Public Sub RunAsDrive()
        ' ตรวจสอบไดร์ฟ
        Dim File As String = ""
        ' True once a drive is chosen and has passed its checks; while True the loop body is
        ' skipped, so the first such drive wins.
        Dim Right As Boolean = False

        For Each StrDrivers In ListAllDrives()
            If Right = False Then
                ' Only D: through H: are considered; other letters fall through untouched. Each
                ' block selects the drive, then clears the flag if its name matches a CD-ROM
                ' drive, so the write test below is skipped for it.
                If StrDrivers = "D:\" Then
                    _RunAsDrive = "D:\"
                    Right = True

                    Dim DrivesCDROM As IO.DriveInfo
                    For Each DrivesCDROM In IO.DriveInfo.GetDrives
                        If DrivesCDROM.DriveType = IO.DriveType.CDRom Then
                            ' DriveInfo.ToString returns the drive name, such as D:\, in the same
                            ' form as _RunAsDrive.
                            If _RunAsDrive = DrivesCDROM.ToString Then
                                Right = False
                            End If
                        End If
                    Next
                End If

                If StrDrivers = "E:\" Then
                    _RunAsDrive = "E:\"
                    Right = True

                    Dim DrivesCDROM As IO.DriveInfo
                    For Each DrivesCDROM In IO.DriveInfo.GetDrives
                        If DrivesCDROM.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = DrivesCDROM.ToString Then
                                Right = False
                            End If
                        End If
                    Next
                End If

                If StrDrivers = "F:\" Then
                    _RunAsDrive = "F:\"
                    Right = True

                    Dim DrivesCDROM As IO.DriveInfo
                    For Each DrivesCDROM In IO.DriveInfo.GetDrives
                        If DrivesCDROM.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = DrivesCDROM.ToString Then
                                Right = False
                            End If
                        End If
                    Next
                End If

                If StrDrivers = "G:\" Then
                    _RunAsDrive = "G:\"
                    Right = True

                    Dim DrivesCDROM As IO.DriveInfo
                    For Each DrivesCDROM In IO.DriveInfo.GetDrives
                        If DrivesCDROM.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = DrivesCDROM.ToString Then
                                Right = False
                            End If
                        End If
                    Next
                End If

                If StrDrivers = "H:\" Then
                    _RunAsDrive = "H:\"
                    Right = True

                    Dim DrivesCDROM As IO.DriveInfo
                    For Each DrivesCDROM In IO.DriveInfo.GetDrives
                        If DrivesCDROM.DriveType = IO.DriveType.CDRom Then
                            If _RunAsDrive = DrivesCDROM.ToString Then
                                Right = False
                            End If
                        End If
                    Next
                End If

                ' Proves write access by creating or overwriting testwrite.dat at the drive root;
                ' any exception clears the flag so the next listed drive is tried.
                If Right = True Then
                    Try
                        Using sw As New IO.StreamWriter(_RunAsDrive & "testwrite.dat")
                            sw.WriteLine("test")
                            sw.Close()
                        End Using
                    Catch ex As Exception
                        Right = False
                    End Try
                End If
            End If
        Next

        ' No listed drive qualified, so C:\ is tried the same way; if that write also fails the
        ' user is told to run as administrator and the form is closed.
        If Right = False Then
            _RunAsDrive = "C:\"

            Try
                Using sw As New IO.StreamWriter(_RunAsDrive & "testwrite.dat")
                    sw.WriteLine("test")
                    sw.Close()
                End Using
            Catch ex As Exception
                MessageBox.Show("กรุณาเปิดโปรแกรมโดยคลิกขวาเลือกเมนู Run as Administrator หรือตั้งเป็นค่าถาวรที่ Properties > Privilege Level", "โปรแกรมไม่สามารถทำงานได้", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End Try
        End If

        ' ลบไฟล์ที่ใช้ในการตรวจสอบ
        If System.IO.File.Exists(_RunAsDrive & "testwrite.dat") Then
            ' Removes the probe file from the chosen drive.
            System.IO.File.Delete(_RunAsDrive & "testwrite.dat")
        End If
    End Sub

    ''' <summary>
    ''' RunAsDrive must finish first because the image path depends on _RunAsDrive.
    ''' </summary>
    Private Sub FormViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' การระบุไดร์ฟตรวจสอบสิทธิ์
        RunAsDrive()

        If System.IO.File.Exists(_RunAsDrive & "RALSAVOOffice\Image.bmp") Then
            ' Image.FromFile keeps the file open for as long as the image is alive.
            PictureBoxViewer.Image = Image.FromFile(_RunAsDrive & "RALSAVOOffice\Image.bmp")
        Else
            Me.Close()
        End If
    End Sub

    ' แปะด้านหลัง เพราะเวลาส่งพิมพ์จะได้ไม่มีเส้นของ Control และ PictureBox ติดมา
    Private Sub ButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPrint.Click
        ' Errors jump to ErrHandle, but success also falls through to it; Err.Number is then 0, so
        ' no message appears, and the form closes either way.
        On Error GoTo ErrHandle
        me_gr = PictureBoxViewer.CreateGraphics

        ' Sized to the picture box's client area, taking its resolution from the on-screen
        ' Graphics.
        bm = New Bitmap(PictureBoxViewer.ClientSize.Width, PictureBoxViewer.ClientSize.Height, me_gr)

        m_PrintBitmap = GetFormImage()
        ' Print raises PrintPage, which reads m_PrintBitmap, so the bitmap must be assigned first,
        ' as above.
        m_PrintDocument = New Printing.PrintDocument
        m_PrintDocument.Print()
ErrHandle:
        If Err.Number <> 0 Then MessageBox.Show(Err.Description, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub

    Private Sub ButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        On Error GoTo ErrHandle
        ' Cancelling the dialog saves nothing but still reaches ErrHandle and closes the form.
        If SaveFileDialogPrintImage.ShowDialog() = DialogResult.OK Then PictureBoxViewer.Image.Save(SaveFileDialogPrintImage.FileName)
ErrHandle:
        If Err.Number <> 0 Then MessageBox.Show(Err.Description, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub

    Private Sub ButtonClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
