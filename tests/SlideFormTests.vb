''' <summary>
''' Tests check the slideshow's own commands: timer stepping and wrap-around, play/pause,
''' next/previous, size modes, zoom, speed changes, the self-hiding status line and Exit. Each body
''' runs through Ui.Run on the UI thread after Ui.Fresh and asserts inside Ui.WithSlideshow while
''' the two-photo slideshow is open. Ui.Pump lets real timer ticks happen, so time-based tests rely
''' on whole intervals. Ui.Click waits after each navigation, so the PictureBox has taken its photo
''' before the next step.
''' </summary>
Public Class SlideFormTests
    <Fact>
    Sub TheTimerAdvancesAndWrapsAfterTheLastPhoto()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim photos As String() = Ui.Photos(2)
                   Ui.WithSlideshow(2, Sub(slide)
                                           ' Fast uses the default 1-second interval. After 1.5 s
                                           ' one tick has moved from photo 0 to photo 1, and by
                                           ' 2.5 s a second tick wraps past the last photo back to
                                           ' photo 0.
                                           slide.FastToolStripMenuItem.PerformClick()
                                           Ui.Pump(1500)
                                           Assert.Equal(photos(1), slide.pbSlide.ImageLocation)
                                           Ui.Pump(1000)
                                           Assert.Equal(photos(0), slide.pbSlide.ImageLocation)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub PlayPauseStopsAndRestartsTheTimer()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.WithSlideshow(2, Sub(slide)
                                           ' Starting from Playing, the first click stops the
                                           ' timer and shows the paused status, and the second
                                           ' enables it again.
                                           slide.PlayPauseToolStripMenuItem.PerformClick()
                                           Assert.False(slide.tmrChange.Enabled)
                                           Assert.Equal("Status: Paused", slide.lblStatus.Text)
                                           slide.PlayPauseToolStripMenuItem.PerformClick()
                                           Assert.True(slide.tmrChange.Enabled)
                                           Assert.Equal("Status: Playing", slide.lblStatus.Text)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub NextWrapsAndPreviousStopsAtTheFirstPhoto()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim photos As String() = Ui.Photos(2)
                   Ui.WithSlideshow(2, Sub(slide)
                                           ' The trace runs: index 0, Next to 1 ("Photo: 2 / 2"),
                                           ' Next wraps to 0, Previous at 0 stays at 0 instead of
                                           ' wrapping, then Next to 1 and Previous back to 0. The
                                           ' counter shows the index plus one over the count.
                                           Ui.Click(slide.NextToolStripMenuItem)
                                           Assert.Equal(photos(1), slide.pbSlide.ImageLocation)
                                           Assert.Equal("Photo: 2 / 2", slide.lblStatus.Text)
                                           Ui.Click(slide.NextToolStripMenuItem)
                                           Assert.Equal(photos(0), slide.pbSlide.ImageLocation)
                                           Ui.Click(slide.PreviousToolStripMenuItem)
                                           Assert.Equal(0, slide.curIndex)
                                           Assert.Equal(photos(0), slide.pbSlide.ImageLocation)
                                           Ui.Click(slide.NextToolStripMenuItem)
                                           Ui.Click(slide.PreviousToolStripMenuItem)
                                           Assert.Equal(photos(0), slide.pbSlide.ImageLocation)
                                           Assert.Equal("Photo: 1 / 2", slide.lblStatus.Text)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub EachSizeModeItemAppliesAndSavesItsMode()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.WithSlideshow(2, Sub(slide)
                                           ' Items and modes line up by index, and that index is
                                           ' also the value saved in SlideSizeMode. Manual shows
                                           ' the picture with PictureBoxSizeMode.Zoom but leaves
                                           ' SMode at Manual, which enables the zoom commands.
                                           Dim items = {slide.NormalToolStripMenuItem, slide.StretchToolStripMenuItem, slide.ZoomToolStripMenuItem, slide.ManualToolStripMenuItem}
                                           Dim modes = {PictureBoxSizeMode.Normal, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Zoom}
                                           For saved As Short = 0 To 3
                                               items(saved).PerformClick()
                                               Assert.Equal(modes(saved), slide.pbSlide.SizeMode)
                                               Assert.Equal(saved, App.Settings.SlideSizeMode)
                                           Next
                                           Assert.Equal(SlideForm.SizeMode.Manual, slide.SMode)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub ZoomInAndOutStepFivePixelsOnlyInManual()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.WithSlideshow(2, Sub(slide)
                                           Dim before As Size = slide.pbSlide.Size
                                           ' The slideshow starts in Stretch, so In changes
                                           ' nothing. Only Manual lets the zoom items resize the
                                           ' picture.
                                           slide.InToolStripMenuItem.PerformClick()
                                           Assert.Equal(before, slide.pbSlide.Size)
                                           slide.ManualToolStripMenuItem.PerformClick()
                                           before = slide.pbSlide.Size
                                           slide.InToolStripMenuItem.PerformClick()
                                           ' Each In adds 5 pixels to both sides and each Out
                                           ' removes 5, so one In and two Outs end 5 below the
                                           ' starting size.
                                           Assert.Equal(New Size(before.Width + 5, before.Height + 5), slide.pbSlide.Size)
                                           slide.OutToolStripMenuItem.PerformClick()
                                           slide.OutToolStripMenuItem.PerformClick()
                                           Assert.Equal(New Size(before.Width - 5, before.Height - 5), slide.pbSlide.Size)
                                           Dim screen As Rectangle = Windows.Forms.Screen.PrimaryScreen.Bounds
                                           ' The preset items size the picture to a fraction of
                                           ' the primary screen, here 0.25 and 1.25 of its bounds,
                                           ' computed by ResizeImage.
                                           slide.ToolStripMenuItem3.PerformClick()
                                           Assert.Equal(SlideForm.ResizeImage(screen.Size, 0.25F), slide.pbSlide.Size)
                                           slide.ToolStripMenuItem7.PerformClick()
                                           Assert.Equal(SlideForm.ResizeImage(screen.Size, 1.25F), slide.pbSlide.Size)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub ZoomPresetsRoundHalvesToEven()
        ' For 1366x768 at 0.25 the width is 341.5 and rounds to the even 342. At 0.75 the width
        ' 1024.5 rounds down to the even 1024, and the heights 192 and 576 are exact.
        Assert.Equal(New Size(342, 192), SlideForm.ResizeImage(New Size(1366, 768), 0.25F))
        Assert.Equal(New Size(1024, 576), SlideForm.ResizeImage(New Size(1366, 768), 0.75F))
    End Sub

    <Fact>
    Sub FasterStopsAtOneSecondAndSlowerAddsOne()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.WithSlideshow(2, Sub(slide)
                                           slide.FastToolStripMenuItem.PerformClick()
                                           ' The interval is already 1000 ms, so faster keeps it
                                           ' at the 1-second floor. Slower then adds one second,
                                           ' giving 2000 ms and "Interval: 2 sec".
                                           slide.Speed1ToolStripMenuItem.PerformClick()
                                           Assert.Equal(1000, slide.tmrChange.Interval)
                                           slide.Speed1ToolStripMenuItem1.PerformClick()
                                           Assert.Equal(2000, slide.tmrChange.Interval)
                                           Assert.Equal("Interval: 2 sec", slide.lblStatus.Text)
                                           slide.Speed1ToolStripMenuItem.PerformClick()
                                           Assert.Equal(1000, slide.tmrChange.Interval)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub TheStatusLineHidesAfterThreeSeconds()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.WithSlideshow(2, Sub(slide)
                                           ' Pausing first keeps timer ticks from changing photos
                                           ' and showing the status again. After Next the line
                                           ' stays visible at 2.5 s and is hidden by 3.5 s.
                                           slide.PlayPauseToolStripMenuItem.PerformClick()
                                           Ui.Click(slide.NextToolStripMenuItem)
                                           Assert.True(slide.lblStatus.Visible)
                                           Ui.Pump(2500)
                                           Assert.True(slide.lblStatus.Visible)
                                           Ui.Pump(1000)
                                           Assert.False(slide.lblStatus.Visible)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub ExitClosesTheSlideshow()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   Dim closed As Boolean = False
                   Ui.WithSlideshow(2, Sub(slide)
                                           ' Exit both raises FormClosed and disposes the form, so
                                           ' StartSlideshow's own close step is skipped.
                                           AddHandler slide.FormClosed, Sub() closed = True
                                           slide.ExitToolStripMenuItem.PerformClick()
                                           Assert.True(closed)
                                           Assert.True(slide.IsDisposed)
                                       End Sub)
                   ' Once the modal slideshow has ended, the main window is enabled again.
                   Assert.True(main.Enabled)
               End Sub)
    End Sub
End Class
