''' <summary>
''' Tests drive the main window end to end: each body runs on the one UI thread through Ui.Run and
''' starts from Ui.Fresh, which deletes the saved settings, reloads them and shows a new default
''' MainForm. A test then changes controls or App.Settings and checks the window, or opens the modal
''' slideshow through Ui.WithSlideshow. That helper runs its check while the slideshow is open and
''' closes it afterwards, so everything about the slideshow is asserted inside that callback.
''' Settings written here are discarded by the next Fresh, so tests do not depend on their order.
''' </summary>
Public Class MainFormTests
    <Fact>
    Sub StartAppliesTheSavedSettings()
        ' These are the first-run defaults: English captions at language index 0, a logo picture,
        ' a white status colour, intervals of 1, 3 and 5 seconds and Stretch as the size mode.
        ' Colours are compared by ToArgb because Color equality also compares whether a colour is
        ' named, so a white read back from settings can differ from Color.White while holding the
        ' same value.
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   Assert.Equal("Photos", main.tabCtrl.TabPages(0).Text)
                   Assert.Equal("Start Slideshow", main.btnStartSlide.Text)
                   Assert.Equal(0, main.cbLanguages.SelectedIndex)
                   Assert.NotNull(main.pbLogo.Image)
                   Assert.Equal(Color.White.ToArgb(), main.pbStatusColor.BackColor.ToArgb())
                   ' The literals carry the D suffix because NumericUpDown.Value is Decimal, and
                   ' both arrays must hold the same element type to compare equal.
                   Assert.Equal({1D, 3D, 5D}, {main.numFast.Value, main.NumMedium.Value, main.NumSlow.Value})
                   Assert.True(main.radStretch.Checked)
               End Sub)
    End Sub

    <Fact>
    Sub SelectingAPhotoPreviewsIt()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   Dim photos As String() = Ui.Photos(2)
                   main.lstPhotos.Items.AddRange(photos)
                   ' Selecting an item is enough to preview it: the selection handler sets
                   ' pbMain.ImageLocation to the selected path, with no pumping needed.
                   main.lstPhotos.SelectedIndex = 1
                   Assert.Equal(photos(1), main.pbMain.ImageLocation)
               End Sub)
    End Sub

    <Fact>
    Sub ASlideshowOfTwoPhotosShowsTheFirstAndRuns()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' With two photos the slideshow opens on the first one and its change timer is
                   ' already enabled, without any play click.
                   Ui.WithSlideshow(2, Sub(slide)
                                           Assert.Equal(Ui.Photos(2)(0), slide.pbSlide.ImageLocation)
                                           Assert.True(slide.tmrChange.Enabled)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub FewerThanTwoPhotosShowTheErrorInsteadOfASlideshow()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   ' One photo is not enough, so the button opens a modal form that is not a
                   ' SlideForm (the message box), which StartSlideshow then closes.
                   Dim opened As Form = Ui.StartSlideshow(Ui.Photos(1))
                   Assert.NotNull(opened)
                   Assert.IsNotType(Of SlideForm)(opened)
                   ' The hidden Auto button first adds the files of the user's pictures folder, if any.
                   Dim pictures As String = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
                   ' The expected list length is the one test photo plus every file in the
                   ' pictures folder, for example 1 + 3 = 4. The slideshow opens only when that
                   ' total is above 1.
                   Dim count As Integer = 1 + If(IO.Directory.Exists(pictures), IO.Directory.GetFiles(pictures).Length, 0)
                   opened = Ui.StartSlideshow(Ui.Photos(1), button:=main.ToolStripButton1)
                   Assert.Equal(count, main.lstPhotos.Items.Count)
                   Assert.Equal(count > 1, TypeOf opened Is SlideForm)
                   ' MsgStrings follows the language combo: index 0 gives English, 1 Spanish and 2
                   ' Romanian, while messageType.Other has no text at all.
                   Assert.Equal("In order to start a slideshow you need more than 1 photo!", main.MsgStrings(MainForm.messageType.Eror))
                   main.cbLanguages.SelectedIndex = 1
                   Assert.Equal("Para iniciar una presentación de diapositivas se necesita más de 1 foto!", main.MsgStrings(MainForm.messageType.Eror))
                   main.cbLanguages.SelectedIndex = 2
                   Assert.Equal("Pentru a porni slideshow'ul aveti nevoie de mai mult de 1 poza!", main.MsgStrings(MainForm.messageType.Eror))
                   Assert.Null(main.MsgStrings(MainForm.messageType.Other))
               End Sub)
    End Sub

    <Theory>
    <InlineData(1, "Fotos", "Archivos", "Carpeta", "Reproducir/Pausa", "Foto: 2 / 2", "Status: En pausa")>
    <InlineData(2, "Poze", "Fisiere", "Dosar", "Redare/Pauză", "Foto: 2 / 2", "Status: Oprit")>
    Sub ChoosingALanguageSetsTheCaptionsAndTheSlideshowTexts(index As Integer, tab As String, files As String, folder As String, playPause As String, photo As String, paused As String)
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   ' The logo is cleared first, so the later NotNull proves that choosing a
                   ' language loads the logo again.
                   main.pbLogo.Image = Nothing
                   main.cbLanguages.SelectedIndex = index
                   Assert.Equal(tab, main.tabCtrl.TabPages(0).Text)
                   Assert.Equal(files, main.FilesToolStripMenuItem.Text)
                   Assert.Equal(folder, main.FolderToolStripMenuItem.Text)
                   Assert.NotNull(main.pbLogo.Image)
                   ' The language is saved as the combo index itself.
                   Assert.Equal(index, CInt(App.Settings.Language))
                   Ui.WithSlideshow(2, Sub(slide)
                                           Assert.Equal(playPause, slide.PlayPauseToolStripMenuItem.Text)
                                           ' Next shows the photo counter in the chosen language.
                                           ' The PlayPause click then turns the running slideshow
                                           ' to paused, whose status text is localised as well.
                                           Ui.Click(slide.NextToolStripMenuItem)
                                           Assert.Equal(photo, slide.lblStatus.Text)
                                           slide.PlayPauseToolStripMenuItem.PerformClick()
                                           Assert.Equal(paused, slide.lblStatus.Text)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub TheSlideshowUsesTheChosenAppearance()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   ' The slideshow reads its appearance from these main-window preview controls
                   ' when it opens. pbColor becomes the form and picture background, pbStatusColor
                   ' becomes the status text colour, and the very same Font object is reused for
                   ' the status line.
                   main.pbColor.BackColor = Color.Navy
                   main.pbStatusColor.BackColor = Color.Yellow
                   main.lblFont.Font = New Font(FontFamily.GenericSansSerif, 12)
                   Ui.WithSlideshow(2, Sub(slide)
                                           Assert.Equal(Color.Navy, slide.BackColor)
                                           Assert.Equal(Color.Navy, slide.pbSlide.BackColor)
                                           Assert.Equal(Color.Yellow, slide.lblStatus.ForeColor)
                                           Assert.Same(main.lblFont.Font, slide.lblStatus.Font)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub DefaultIntervalsAreSavedAndUsedByTheSpeedPresets()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   ' Each NumericUpDown writes its setting as soon as its value changes, with no
                   ' separate save step.
                   main.numFast.Value = 2
                   main.NumMedium.Value = 4
                   main.NumSlow.Value = 6
                   Assert.Equal({2, 4, 6}, {App.Settings.MainFast, App.Settings.MainMedium, App.Settings.MainSlow})
                   ' Each speed preset converts its saved seconds to timer milliseconds, for
                   ' example 6 to 6000, and reports the interval on the status line.
                   Ui.WithSlideshow(2, Sub(slide)
                                           slide.FastToolStripMenuItem.PerformClick()
                                           Assert.Equal(2000, slide.tmrChange.Interval)
                                           slide.MediumToolStripMenuItem.PerformClick()
                                           Assert.Equal(4000, slide.tmrChange.Interval)
                                           slide.SlowToolStripMenuItem.PerformClick()
                                           Assert.Equal(6000, slide.tmrChange.Interval)
                                           Assert.Equal("Interval: 6 sec", slide.lblStatus.Text)
                                       End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub TheChosenSizeModeRadioIsTheSlideshowsStartMode()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   ' PerformClick checks the radio, and the slideshow starts in that mode instead
                   ' of the default Stretch.
                   main.radNormal.PerformClick()
                   Ui.WithSlideshow(2, Sub(slide) Assert.Equal(PictureBoxSizeMode.Normal, slide.pbSlide.SizeMode))
               End Sub)
    End Sub

    <Theory>
    <InlineData(0, "radNormal", SlideForm.SizeMode.Normal)>
    <InlineData(1, "radStretch", SlideForm.SizeMode.Strech)>
    <InlineData(2, "radZoom", SlideForm.SizeMode.Zoom)>
    <InlineData(3, "radManual", SlideForm.SizeMode.Manual)>
    Sub TheSavedSizeModeChecksItsRadio(saved As Short, radio As String, mode As SlideForm.SizeMode)
        ' The saved SlideSizeMode runs from 0 to 3 and picks the radio found by name and the
        ' slideshow's starting SMode. SetDetails is called again because Fresh already applied the
        ' earlier value.
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   App.Settings.SlideSizeMode = saved
                   main.SetDetails()
                   Assert.True(DirectCast(main.groupSizeMode.Controls(radio), RadioButton).Checked)
                   Ui.WithSlideshow(2, Sub(slide) Assert.Equal(mode, slide.SMode))
               End Sub)
    End Sub

    <Fact>
    Sub SettingsSurviveARestart()
        Ui.Run(Sub()
                   Dim main As MainForm = Ui.Fresh()
                   ' One value goes through the control and one straight into App.Settings. Both
                   ' must still be there after Reload, which rereads the stored file, so both were
                   ' persisted by the time Close returned.
                   main.NumSlow.Value = 9
                   App.Settings.MainMedium = 7
                   main.Close()
                   App.Settings.Reload()
                   ' Setting the My.Forms default instance to Nothing makes the next access build
                   ' a new MainForm from the reloaded settings.
                   App.Forms.MainForm = Nothing
                   App.Forms.MainForm.Show()
                   Assert.Equal(9D, App.Forms.MainForm.NumSlow.Value)
                   Assert.Equal(7D, App.Forms.MainForm.NumMedium.Value)
                   ' Colours left at their defaults come back as those defaults.
                   Assert.Equal(Color.Black.ToArgb(), App.Forms.MainForm.pbColor.BackColor.ToArgb())
                   Assert.Equal(Color.White.ToArgb(), App.Forms.MainForm.pbStatusColor.BackColor.ToArgb())
               End Sub)
    End Sub
End Class
