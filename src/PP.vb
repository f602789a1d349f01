' A window for viewing pictures. Main starts it, and menu handlers load a picture or a background
' image from disk into PB, change PB's size mode, border and back colour, and show or hide PD.
' When a picture opens, its file path goes to the first panel of SB and the detail labels are
' filled from the image and its file. The resize handler and the details toggle use the same
' height margins, so PB's height depends on whether PD is shown.
Imports System.IO
Public Class PP

    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.EnableVisualStyles()
        System.Windows.Forms.Application.Run(New PP())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub mOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mOpen.Click
        ' OpenDlg is shared with mBackImage_Click, so the title and filter are set again each
        ' time.
        With Me.OpenDlg
            .Title = "PixelPerfect - Open Picture Dialog..."
            .Filter = "All Pictures (*.jpg,*.gif,*.png,*.bmp) |*.jpg;*.gif;*.png;*.bmp"
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
            ' From here to the end of the procedure, any line that fails is skipped and the next
            ' one runs; a file that can't be read is reported and the picture shown stays.
            On Error Resume Next
            ' The old image is disposed only after the new one has loaded, so a failed load leaves
            ' it in place and still usable.
            Dim Old As Image = PB.Image
            ' FromFile keeps the file locked while the image is in use, so the one replaced is released.
            PB.Image = Image.FromFile(.FileName)
            ' After On Error Resume Next, Err.Number is nonzero only if the load failed. Both
            ' statements after Then belong to the If.
            If Err.Number <> 0 Then MsgBox(.FileName + vbCrLf + Err.Description, MsgBoxStyle.Exclamation, "PixelPerfect 2004") : Exit Sub
            If Not Old Is Nothing Then Old.Dispose()
            SB.Panels(0).Text = .FileName
            ' These are the image's dots per inch as stored in the file.
            lHorizRes.Text = PB.Image.HorizontalResolution.ToString
            lVertRes.Text = PB.Image.VerticalResolution.ToString

            ' For bitmap formats such as these, PhysicalDimension gives the size in pixels.
            lPhyDimWidth.Text = PB.Image.PhysicalDimension.Width.ToString
            lPhyDimHeight.Text = PB.Image.PhysicalDimension.Height.ToString

            ' The length is the file's size on disk in bytes, not the size of the decoded image.
            Dim FI As New System.IO.FileInfo(.FileName)
            lFileSize.Text = FI.Length.ToString
            lFileName.Text = FI.Name

        End With
    End Sub

    Private Sub mExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mExit.Click
        End
    End Sub

    Private Sub PP_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' These use the outer window size, frame included; the height margin matches the one used
        ' by mImageDetails_Click for the details shown or hidden.
        PB.Width = Me.Width - 8
        ' For example, a window 600 by 500 gives PB a width of 592, and a height of 358 with
        ' details shown or 430 without.
        PB.Height = Me.Height - If(mImageDetails.Checked, 142, 70)
    End Sub

    Private Sub mSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSN.Click
        PB.SizeMode = PictureBoxSizeMode.Normal
    End Sub

    Private Sub mSSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSSI.Click
        PB.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub mSAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSAS.Click
        PB.SizeMode = PictureBoxSizeMode.AutoSize
    End Sub

    Private Sub mSCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSCI.Click
        PB.SizeMode = PictureBoxSizeMode.CenterImage
    End Sub

    Private Sub mBSNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBSNone.Click
        PB.BorderStyle = BorderStyle.None
    End Sub

    Private Sub mBSFixedSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBSFixedSingle.Click
        PB.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub mBSFixed3D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBSFixed3D.Click
        PB.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub mBackImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBackImage.Click
        With Me.OpenDlg
            .Title = "PixelPerfect - Open Background Dialog..."
            .Filter = "All Pictures (*.jpg,*.gif,*.png,*.bmp) |*.jpg;*.gif;*.png;*.bmp"
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
            On Error Resume Next
            ' This follows the same steps as mOpen_Click, but it fills no labels.
            Dim Old As Image = PB.BackgroundImage
            PB.BackgroundImage = Image.FromFile(.FileName)
            If Err.Number <> 0 Then MsgBox(.FileName + vbCrLf + Err.Description, MsgBoxStyle.Exclamation, "PixelPerfect 2004") : Exit Sub
            If Not Old Is Nothing Then Old.Dispose()
        End With

    End Sub

    Private Sub mBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mBackColor.Click
        With Me.ColorDlg
            ' If the dialog is cancelled, the back colour stays as it was.
            If .ShowDialog() = DialogResult.OK Then PB.BackColor = .Color
        End With
    End Sub

    Private Sub mImageDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mImageDetails.Click
        ' The check mark is flipped here, and both PD's visibility and the height margin come from
        ' it.
        mImageDetails.Checked = Not mImageDetails.Checked
        If mImageDetails.Checked = True Then
            PD.Visible = True
            PB.Height = Me.Height - 142
        ElseIf mImageDetails.Checked = False Then
            PD.Visible = False
            PB.Height = Me.Height - 70
        End If
    End Sub

    Private Sub mAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAbout.Click
        ' Application.ProductVersion is read from the assembly's version attributes.
        MsgBox("PixelPerfect 2004 v" + Application.ProductVersion + vbCrLf + "Programmer: Alex Sample" + vbCrLf + "WebSite: http://pixeltools.example  " + vbCrLf + "Email: contact@pixeltools.example", MsgBoxStyle.Information, "PixelPerfect 2004")

    End Sub
End Class
