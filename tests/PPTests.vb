Imports System.Drawing.Imaging
Imports System.IO
Imports PixelPerfect

' Each test drives a real PP window as a user does; the tests of this class run one at a time.
Public Class PPTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own randomly named folder under the temp path, because xUnit builds a new
    ''' instance of this class for every test.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly F As New PP()
    ''' <summary>
    ''' Set by the timer handler in ClickAndAnswer from the dialog's title, so a test can check it
    ''' after the dialog has closed.
    ''' </summary>
    Private DialogTitle As String

    ''' <summary>
    ''' The folder must exist before Picture writes into it, and the window is shown so that its
    ''' menu items can open dialogs over it.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Dir)
        F.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        F.Close()
        F.Dispose()
        ' The delete is recursive, so it also removes every picture that Picture wrote.
        Directory.Delete(Dir, True)
        ' Lets the closed window leave the display, where the start test looks for the program's window.
        Application.DoEvents()
    End Sub

    ' Mono's System.Drawing saves no resolution: a PNG it made reads back at 96 dpi, a BMP at 0.
    Private Function Picture(name As String, width As Integer, height As Integer, format As ImageFormat) As String
        Dim file = Path.Combine(Dir, name)
        ' The new bitmap is blank; the tests only look at its size and at the size of the saved
        ' file.
        Using b As New Bitmap(width, height)
            b.Save(file, format)
        End Using
        Return file
    End Function

    ' Clicks the menu item and answers the modal dialog it opens with OK (accept) or Cancel.
    Private Sub ClickAndAnswer(item As MenuItem, accept As Boolean)
        ' PerformClick blocks until the modal dialog closes, so a timer that ticks inside the
        ' dialog's message loop answers it, polling every 200 ms.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Any open form other than F is taken to be the dialog; until one
                               ' appears, the handler waits for the next tick.
                               Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o IsNot F)
                               If dialog Is Nothing Then Return
                               ' The timer is stopped before the dialog is answered, so later
                               ' ticks cannot act on another form.
                               t.Stop()
                               DialogTitle = dialog.Text
                               ' Mono's colour dialog has no AcceptButton: its OK button is clicked instead.
                               Dim ok = If(dialog.AcceptButton, dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "OK"))
                               If accept Then ok.PerformClick() Else dialog.CancelButton.PerformClick()
                           End Sub
        t.Start()
        item.PerformClick()
        ' This runs only after the dialog has closed and PerformClick has returned.
        t.Dispose()
    End Sub

    <Fact>
    Public Sub OpenShowsTheLastPictureAndItsDetailsAndCancelKeepsIt()
        ' Presetting FileName makes OK in the open dialog pick this file.
        F.OpenDlg.FileName = Picture("first.bmp", 40, 30, ImageFormat.Bmp)
        ClickAndAnswer(F.mOpen, True)
        Dim file = Picture("second.png", 20, 10, ImageFormat.Png)
        F.OpenDlg.FileName = file
        ' The second accepted open replaces the first picture, so every later check expects 20 by
        ' 10.
        ClickAndAnswer(F.mOpen, True)

        Assert.Equal(New Size(20, 10), F.PB.Image.Size)
        Assert.Equal(file, F.SB.Panels(0).Text)
        Assert.Equal("second.png", F.lFileName.Text)
        ' The size label shows the file's length in bytes.
        Assert.Equal(New FileInfo(file).Length.ToString, F.lFileSize.Text)
        Assert.Equal({"20", "10", "96", "96"}, {F.lPhyDimWidth.Text, F.lPhyDimHeight.Text, F.lHorizRes.Text, F.lVertRes.Text})

        ClickAndAnswer(F.mOpen, False)
        Assert.Equal(New Size(20, 10), F.PB.Image.Size)
        ' Cancelling leaves the picture unchanged, and no dialog stays open.
        Assert.Equal({F}, Application.OpenForms.Cast(Of Form))
    End Sub

    <Fact>
    Public Sub SizeItemsSetTheSizeMode()
        F.mSN.PerformClick()
        Assert.Equal(PictureBoxSizeMode.Normal, F.PB.SizeMode)
        F.mSSI.PerformClick()
        Assert.Equal(PictureBoxSizeMode.StretchImage, F.PB.SizeMode)
        F.mSAS.PerformClick()
        Assert.Equal(PictureBoxSizeMode.AutoSize, F.PB.SizeMode)
        F.mSCI.PerformClick()
        Assert.Equal(PictureBoxSizeMode.CenterImage, F.PB.SizeMode)
    End Sub

    <Fact>
    Public Sub BorderStyleItemsSetTheBorder()
        F.mBSFixedSingle.PerformClick()
        Assert.Equal(BorderStyle.FixedSingle, F.PB.BorderStyle)
        F.mBSFixed3D.PerformClick()
        Assert.Equal(BorderStyle.Fixed3D, F.PB.BorderStyle)
        F.mBSNone.PerformClick()
        Assert.Equal(BorderStyle.None, F.PB.BorderStyle)
    End Sub

    <Fact>
    Public Sub BackColorAppliesTheAcceptedColourAndCancelKeepsIt()
        ' The dialog starts with this colour, so accepting it returns Red; ToArgb compares the
        ' values, not the names of the colours.
        F.ColorDlg.Color = Color.Red
        ClickAndAnswer(F.mBackColor, True)
        Assert.Equal(Color.Red.ToArgb, F.PB.BackColor.ToArgb)
        F.ColorDlg.Color = Color.Blue
        ClickAndAnswer(F.mBackColor, False)
        Assert.Equal(Color.Red.ToArgb, F.PB.BackColor.ToArgb)
    End Sub

    <Fact>
    Public Sub BackgroundImageShowsThePickedPicture()
        ' The same open dialog serves the background image.
        F.OpenDlg.FileName = Picture("back.png", 12, 7, ImageFormat.Png)
        ClickAndAnswer(F.mBackImage, True)
        Assert.Equal(New Size(12, 7), F.PB.BackgroundImage.Size)
    End Sub

    <Fact>
    Public Sub ImageDetailsHidesAndShowsThePanel()
        ' The item starts checked, so the first click hides the panel.
        F.mImageDetails.PerformClick()
        Assert.False(F.mImageDetails.Checked)
        Assert.False(F.PD.Visible)
        ' The picture box is 72 pixels taller without the panel: the height minus 70 when it is
        ' hidden, minus 142 when it is shown.
        Assert.Equal(F.Height - 70, F.PB.Height)
        F.mImageDetails.PerformClick()
        Assert.True(F.mImageDetails.Checked)
        Assert.True(F.PD.Visible)
        Assert.Equal(F.Height - 142, F.PB.Height)
    End Sub

    <Fact>
    Public Sub ResizingMakesThePictureBoxFollowTheWindow()
        F.Size = New Size(600, 500)
        ' 600 by 500 with the panel shown gives a width of 600 − 8 = 592 and a height of 500 − 142
        ' = 358.
        Assert.Equal(New Size(592, 358), F.PB.Size)
        F.mImageDetails.PerformClick()
        F.Size = New Size(640, 480)
        ' With the panel hidden, 640 by 480 gives 640 − 8 = 632 and 480 − 70 = 410.
        Assert.Equal(New Size(632, 410), F.PB.Size)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsMessage()
        ClickAndAnswer(F.mAbout, True)
        ' The About item opens a message dialog whose title is captured by ClickAndAnswer.
        Assert.Equal("PixelPerfect 2004", DialogTitle)
    End Sub
End Class
