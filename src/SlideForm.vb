' Shows the photo paths listed in MainForm.lstPhotos as a full-screen slideshow, moving curIndex
' forward on each tmrChange tick and wrapping back to the first photo after maxIndex. The caller
' passes colours, font, size mode, three speeds in seconds and a language id to the constructor.
' maxIndex is never set here, so it must hold the last valid list index before the form loads.
' Load runs SetLanguage, which calls SetSize, which calls CheckAndStart to show the first picture
' and start the timer. Context-menu items and keys polled by tmrKey share curIndex, PlayState,
' SMode and tmrChange.Interval. Navigation, speed and play-state changes are echoed briefly in
' lblStatus.
Imports System.Drawing.Drawing2D, System.Runtime.InteropServices, System.ComponentModel

Public Class SlideForm
    ''' <summary>
    ''' Index into MainForm.lstPhotos of the picture on screen; starts at 0 and is kept between 0
    ''' and maxIndex by the tick and navigation code.
    ''' </summary>
    Public curIndex As Integer = 0
    ''' <summary>
    ''' Last valid index in lstPhotos, assigned from outside; the status counter adds one for the
    ''' total, so with five photos it should be 4.
    ''' </summary>
    Public maxIndex As Integer
    Public SMode As SizeMode
    ''' <summary>
    ''' Play or Pause; decides whether ChangePhotoIndex restarts tmrChange and which word
    ''' RetriveMsgInfo returns.
    ''' </summary>
    Public PlayState As PlayStateMode
    ''' <summary>
    ''' Preset intervals in milliseconds for the Fast, Medium and Slow items, set once in the
    ''' constructor.
    ''' </summary>
    Private FSpeed As Integer
    Private MSpeed As Integer
    Private SSpeed As Integer
    ''' <summary>
    ''' Language used by SetLanguage and RetriveMsgInfo: 0 English, 1 Spanish, 2 Romanian; any other
    ''' value leaves the designer texts and makes RetriveMsgInfo return Nothing.
    ''' </summary>
    Private langId As Short = 0
    ''' <summary>
    ''' Speeds arrive in whole seconds and are stored as milliseconds for tmrChange.Interval, e.g.
    ''' FInteger 2 gives FSpeed 2000 and the Fast item shows "2 Sec". The language is only stored
    ''' here and is applied later in Load.
    ''' </summary>
    Public Sub New(ByVal bgColor As Color, ByVal stsFont As Font, ByVal stsColor As Color, ByVal szMode As SizeMode, ByVal FInteger As Integer, ByVal MInteger As Integer, ByVal SInteger As Integer, ByVal lang As Short)
        ' Tento volání je vyžadován návrhářem.
        InitializeComponent()

        ' Přidejte libovolný kód inicializace po InitializeComponent().
        lblStatus.Font = stsFont
        lblStatus.ForeColor = stsColor
        Me.BackColor = bgColor
        ' pbSlide gets the same background so the area around a smaller or zoomed picture matches
        ' the form.
        pbSlide.BackColor = bgColor
        SMode = szMode
        FSpeed = FInteger * 1000
        MSpeed = MInteger * 1000
        SSpeed = SInteger * 1000
        FastToolStripMenuItem.ShortcutKeyDisplayString = FInteger & " Sec"
        MediumToolStripMenuItem.ShortcutKeyDisplayString = MInteger & " Sec"
        SlowToolStripMenuItem.ShortcutKeyDisplayString = SInteger & " Sec"
        langId = lang
    End Sub
    Private Sub SlideForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Als je start op
        PlayState = PlayStateMode.Play
        ' Covers the primary screen's full bounds; the size-mode handlers and all recentring use
        ' Me.Size, so they rely on this.
        Me.Size = New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height)
        ' Must come after PlayState is set: SetLanguage ends in SetSize and CheckAndStart, which
        ' shows the picture at curIndex and starts tmrChange.
        SetLanguage(langId)
    End Sub
    Public Sub CheckAndStart()
        ' With maxIndex 0 (a single photo), no picture is loaded and tmrChange stays stopped.
        If maxIndex > 0 Then
            ' Items hold path strings; assigning ImageLocation makes the picture box load the file
            ' from that path.
            pbSlide.ImageLocation = MainForm.lstPhotos.Items.Item(curIndex).ToString
            tmrChange.Start()
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Focus on pbSlide is one of the two conditions tmrKey_Tick checks before acting on keys, and
    ''' it lets pbSlide receive MouseWheel events.
    ''' </summary>
    Private Sub pbSlide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbSlide.MouseHover
        'Als de muis boven dit element blijft gaat het focus naar deze component
        pbSlide.Focus()
    End Sub
    'Voor size mode = Manual: als er met de muis op dit element gescrolld wordt wordt er in- of uitgezoomd
    Private Sub pbSlide_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pbSlide.MouseWheel
        If SMode = SizeMode.Manual Then
            If e.Delta > 0 Then
                ' One step per event whatever the Delta size: a Delta of 240 still adds only 5
                ' pixels to each side.
                pbSlide.Size = New Size(pbSlide.Size.Width + 5, pbSlide.Size.Height + 5)

            ElseIf e.Delta = 0 Then
            ElseIf e.Delta < 0 Then
                pbSlide.Size = New Size(pbSlide.Size.Width - 5, pbSlide.Size.Height - 5)
            End If
            ' Recentres on the form: with a 1920x1080 form and an 805x605 box, X = 960 - 402.5 =
            ' 557.5, which the implicit Double-to-Integer conversion rounds to the even 558.
            pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
        End If
    End Sub

    ''' <summary>
    ''' With maxIndex 4, indexes 0 to 3 step up by one; at 4 the Else branch wraps to 0, so the show
    ''' loops without end. No status message is written on automatic advance.
    ''' </summary>
    Private Sub tmrChange_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrChange.Tick
        'Wissel af naar foto van listbox
        If curIndex >= 0 And curIndex < maxIndex Then
            curIndex += 1
            pbSlide.ImageLocation = MainForm.lstPhotos.Items.Item(curIndex).ToString
        Else
            curIndex = 0
            pbSlide.ImageLocation = MainForm.lstPhotos.Items.Item(curIndex).ToString
        End If
    End Sub

    'Voor alle snelheidsveranderingen
    Private Sub FastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastToolStripMenuItem.Click
        ' Takes effect on the running timer at once; WriteInfoMessage then reports it, e.g. 5000
        ' shows "Interval: 5 sec".
        tmrChange.Interval = FSpeed
        WriteInfoMessage(WIMType.Interval)
    End Sub
    Private Sub MediumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediumToolStripMenuItem.Click
        tmrChange.Interval = MSpeed
        WriteInfoMessage(WIMType.Interval)
    End Sub
    Private Sub SlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlowToolStripMenuItem.Click
        tmrChange.Interval = SSpeed
        WriteInfoMessage(WIMType.Interval)
    End Sub
    Private Sub Speed1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Speed1ToolStripMenuItem.Click
        ' The guard keeps the interval above zero, which Timer.Interval requires: 3000 goes to
        ' 2000, then 1000, and at 1000 nothing changes.
        If tmrChange.Interval > 1000 Then
            tmrChange.Interval -= 1000
            WriteInfoMessage(WIMType.Interval)
        End If
    End Sub
    Private Sub Speed1ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Speed1ToolStripMenuItem1.Click
        ' No upper limit; each click adds one second.
        tmrChange.Interval += 1000
        WriteInfoMessage(WIMType.Interval)
    End Sub

    Private Sub lblStatus_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles lblStatus.Paint
        ' Reparenting makes the label a child of the picture box, so its Location is measured from
        ' pbSlide's corner and it is drawn over the picture.
        lblStatus.Parent = pbSlide
    End Sub

    Private Sub tmrKey_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrKey.Tick
        ' Keys are polled rather than taken from key events, and only while the form or pbSlide
        ' has focus. Any non-zero GetAsyncKeyState result, meaning the key is down or was pressed
        ' since the last query, counts as True. At most one key is handled per tick, in the order
        ' listed. A key held down matches again on each tick, so its action repeats at tmrKey's
        ' rate.
        If Me.Focused Or pbSlide.Focused Then
            'Escape
            If GetAsyncKeyState(Keys.Escape) Then
                Me.Close()
                Me.Dispose()
                'Left arrow
            ElseIf GetAsyncKeyState(Keys.Left) Then
                'ChangePhotoIndex=False: vorige foto
                ChangePhotoIndex(False)
                'Right arrow
            ElseIf GetAsyncKeyState(Keys.Right) Then
                'ChangePhotoIndex=True: volgende foto
                ChangePhotoIndex(True)
                'Arrow up
            ElseIf GetAsyncKeyState(Keys.Up) Then
                'InToolStripMenuItem als pushbutton
                InToolStripMenuItem.PerformClick()
                'Arrow down
            ElseIf GetAsyncKeyState(Keys.Down) Then
                'OutToolStripMenuItem als pushbutton
                OutToolStripMenuItem.PerformClick()
                'Minus
            ElseIf GetAsyncKeyState(Keys.Subtract) Then
                'Speed1ToolStripMenuItem als pushbutton
                If tmrChange.Interval > 1000 Then
                    ' Repeats the Faster item's step and guard instead of clicking it; keep both
                    ' in step if the one-second step changes.
                    tmrChange.Interval -= 1000
                    WriteInfoMessage(WIMType.Interval)
                End If
                'Plus
            ElseIf GetAsyncKeyState(Keys.Add) Then
                'Speed1ToolStripMenuItem1 als pushbutton
                tmrChange.Interval += 1000
                ' Keys.Add and Keys.Subtract are the numeric-keypad plus and minus keys; the
                ' main-keyboard ones are not checked.
                WriteInfoMessage(WIMType.Interval)
                'Spacebar
            ElseIf GetAsyncKeyState(Keys.Space) Then
                'PlayPauseToolStripMenuItem als pushbutton
                PlayPauseToolStripMenuItem.PerformClick()
                WriteInfoMessage(WIMType.State)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Type True moves forward and wraps to 0 after maxIndex, like tmrChange_Tick. False moves back
    ''' but stops at 0 without wrapping, and the counter message is shown either way.
    ''' </summary>
    Public Sub ChangePhotoIndex(Type As Boolean)
        '#############################################
        'Enkel klikken op volgende of positie vorige#
        '#############################################
        'Stop de timer
        If PlayState = PlayStateMode.Play Then
            ' Stopping and restarting around the change makes the next automatic advance wait a
            ' full interval after the manual step, instead of firing soon after it.
            tmrChange.Stop()
        End If
        If Type = True Then
            'Next
            If curIndex >= 0 And curIndex < maxIndex Then
                curIndex += 1
                pbSlide.ImageLocation = MainForm.lstPhotos.Items.Item(curIndex).ToString
            Else
                curIndex = 0
                pbSlide.ImageLocation = MainForm.lstPhotos.Items.Item(curIndex).ToString
            End If
        Else
            'Previous
            If curIndex > 0 Then
                curIndex -= 1
                pbSlide.ImageLocation = MainForm.lstPhotos.Items.Item(curIndex).ToString
            End If
        End If
        WriteInfoMessage(WIMType.Index)
        'Start de timer
        If PlayState = PlayStateMode.Play Then
            tmrChange.Start()
        End If

    End Sub

    Private Sub PreviousToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PreviousToolStripMenuItem.Click
        '#############################################
        'Enkel klikken op volgende of vorige     #
        '#############################################
        ChangePhotoIndex(False)
    End Sub

    Private Sub NextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NextToolStripMenuItem.Click
        '#############################################
        'Enkel klikken op volgende of vorige     #
        '#############################################
        ChangePhotoIndex(True)
    End Sub
    Public Sub WriteInfoMessage(type As WIMType)
        If type = WIMType.Interval Then
            ' Integer divided with / gives a Double, so 2500 ms shows as 2.5; the decimal
            ' separator follows the current culture.
            Dim intervalSpeed As Double = tmrChange.Interval / 1000
            lblStatus.Text = "Interval: " & intervalSpeed & " sec"
        ElseIf type = WIMType.Index Then
            ' Shown one-based: curIndex 0 with maxIndex 4 reads "Photo: 1 / 5" in English.
            lblStatus.Text = RetriveMsgInfo(msgrType.Pics) & ": " & curIndex + 1 & " / " & maxIndex + 1
        ElseIf type = WIMType.State Then
            If PlayState = PlayStateMode.Play Then
                lblStatus.Text = "Status: " & RetriveMsgInfo(msgrType.Status)
            ElseIf PlayState = PlayStateMode.Pause Then
                lblStatus.Text = "Status: " & RetriveMsgInfo(msgrType.Status)
            End If
        End If
        ' Once the paint handler has reparented the label, this point is relative to pbSlide's
        ' top-left corner.
        lblStatus.Location = New Point(12, 9)
        lblStatus.Visible = True
        ' The label stays up until tmrMessage ticks, and that tick stops the timer, so each
        ' message shows for about one tmrMessage interval.
        tmrMessage.Start()
    End Sub
    ''' <summary>
    ''' Returns the localized word for the photo counter or for the current play state. For an
    ''' unknown langId msg stays Nothing, which VB concatenation treats as an empty string, so the
    ''' label then reads e.g. "Status: ".
    ''' </summary>
    Public Function RetriveMsgInfo(ByVal type As msgrType) As String
        Dim msg As String = Nothing
        'ENG
        If langId = 0 Then
            If type = msgrType.Pics Then
                msg = "Photo"
            ElseIf type = msgrType.Status Then
                If PlayState = PlayStateMode.Play Then
                    msg = "Playing"
                Else
                    msg = "Paused"
                End If
            End If
            'ESP
        ElseIf langId = 1 Then
            If type = msgrType.Pics Then
                msg = "Foto"
            ElseIf type = msgrType.Status Then
                If PlayState = PlayStateMode.Play Then
                    msg = "Reproducción"
                Else
                    msg = "En pausa"
                End If
            End If
            'RO
        ElseIf langId = 2 Then
            If type = msgrType.Pics Then
                msg = "Foto"
            ElseIf type = msgrType.Status Then
                If PlayState = PlayStateMode.Play Then
                    msg = "In curs"
                Else
                    msg = "Oprit"
                End If
            End If
        End If
        Return msg
    End Function
    Private Sub tmrMessage_Tick(sender As System.Object, e As System.EventArgs) Handles tmrMessage.Tick
        ' Stopped first so the timer works as a one-shot.
        tmrMessage.Stop()
        lblStatus.Visible = False
    End Sub
    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        ' Each mode handler sets SMode and the picture box mode, fills the form and saves the
        ' choice. The saved numbers are 0 Normal, 1 Stretch, 2 Zoom, 3 Manual.
        SMode = SizeMode.Normal
        pbSlide.SizeMode = PictureBoxSizeMode.Normal
        ' Filling the form replaces any size and position set by Manual zooming.
        pbSlide.SetBounds(0, 0, Me.Size.Width, Me.Size.Height)
        My.Settings.SlideSizeMode = 0
        ' Saved at once, so the chosen mode is kept in the user settings across runs.
        My.Settings.Save()
    End Sub
    Private Sub StretchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StretchToolStripMenuItem.Click
        SMode = SizeMode.Strech
        pbSlide.SizeMode = PictureBoxSizeMode.StretchImage
        pbSlide.SetBounds(0, 0, Me.Size.Width, Me.Size.Height)
        My.Settings.SlideSizeMode = 1
        My.Settings.Save()
    End Sub
    Private Sub ZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomToolStripMenuItem.Click
        SMode = SizeMode.Zoom
        pbSlide.SizeMode = PictureBoxSizeMode.Zoom
        pbSlide.SetBounds(0, 0, Me.Size.Width, Me.Size.Height)
        My.Settings.SlideSizeMode = 2
        My.Settings.Save()
    End Sub
    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripMenuItem.Click
        SMode = SizeMode.Manual
        ' Manual still scales with Zoom; what differs is that the zoom items and the wheel may
        ' then change pbSlide's own size, starting here from the full form size.
        pbSlide.SizeMode = PictureBoxSizeMode.Zoom
        pbSlide.SetBounds(0, 0, Me.Size.Width, Me.Size.Height)
        My.Settings.SlideSizeMode = 3
        My.Settings.Save()
    End Sub

    Private Sub PlayPauseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayPauseToolStripMenuItem.Click
        ' Toggles PlayState, shows the icon of the action the item will do next (the Play icon
        ' while paused), and stops or starts the slide timer to match.
        If PlayState = PlayStateMode.Play Then
            PlayState = PlayStateMode.Pause
            PlayPauseToolStripMenuItem.Image = My.Resources.Play
            tmrChange.Stop()
        Else
            PlayState = PlayStateMode.Play
            PlayPauseToolStripMenuItem.Image = My.Resources.Pause
            tmrChange.Start()
        End If
        WriteInfoMessage(WIMType.State)
    End Sub

    Private Sub InToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InToolStripMenuItem.Click
        If SMode = SizeMode.Manual Then
            pbSlide.Size = New Size(pbSlide.Size.Width + 5, pbSlide.Size.Height + 5)
        End If
        ' Outside Manual the size stays the same and only recentring happens; once a mode item has
        ' set full-form bounds, this gives (0, 0).
        pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
    End Sub

    Private Sub OutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OutToolStripMenuItem.Click
        If SMode = SizeMode.Manual Then
            pbSlide.Size = New Size(pbSlide.Size.Width - 5, pbSlide.Size.Height - 5)
        End If
        pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        If SMode = SizeMode.Manual Then
            ' Sizes pbSlide as a fraction of the screen, not of the picture: a 1920x1080 screen at
            ' 0.25 gives 480x270, centred at (720, 405) on a screen-sized form.
            pbSlide.Size = ResizeImage(New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height), 0.25F)
            pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
        End If
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        If SMode = SizeMode.Manual Then
            pbSlide.Size = ResizeImage(New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height), 0.5F)
            pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
        End If
    End Sub
    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If SMode = SizeMode.Manual Then
            pbSlide.Size = ResizeImage(New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height), 0.75F)
            pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
        End If
    End Sub
    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If SMode = SizeMode.Manual Then
            pbSlide.Size = ResizeImage(New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height), 1.0F)
            pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
        End If
    End Sub
    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
        If SMode = SizeMode.Manual Then
            ' 1.25 gives 2400x1350 on a 1920x1080 screen. Centring then yields (-240, -135), so
            ' the box reaches past every edge by the same amount and the form clips it.
            pbSlide.Size = ResizeImage(New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height), 1.25F)
            pbSlide.Location = New Point(Me.Size.Width / 2 - pbSlide.Size.Width / 2, Me.Size.Height / 2 - pbSlide.Size.Height / 2)
        End If
    End Sub

    ''' <summary>
    ''' Scales a Size, not an image. Convert.ToInt32 rounds halves to even, so 1366 * 0.25 = 341.5
    ''' becomes 342.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal size As Size, ByVal procent As Single) As Size
        Return New Size(Convert.ToInt32(size.Width * procent), Convert.ToInt32(size.Height * procent))
    End Function
    ''' <summary>
    ''' Sets menu captions and shortcut hints for ids 0 to 2; any other id keeps the designer texts.
    ''' The hints are display-only; the keys themselves are read by tmrKey_Tick. The closing SetSize
    ''' call makes this the form's start step too, so calling it again sets ImageLocation to the
    ''' picture at curIndex and starts tmrChange without checking PlayState.
    ''' </summary>
    Public Sub SetLanguage(id As Short)
        If id = 0 Then
            PlayPauseToolStripMenuItem.Text = "Play/Pause"
            PlayPauseToolStripMenuItem.ShortcutKeyDisplayString = "Spacebar"
            PreviousToolStripMenuItem.Text = "Previous"
            PreviousToolStripMenuItem.ShortcutKeyDisplayString = "Left Arrow"
            NextToolStripMenuItem.Text = "Next"
            NextToolStripMenuItem.ShortcutKeyDisplayString = "Right Arrow"
            SizeModeToolStripMenuItem.Text = "Size Mode"
            NormalToolStripMenuItem.Text = "Normal"
            StretchToolStripMenuItem.Text = "Stretch"
            ZoomToolStripMenuItem.Text = "Zoom"
            ManualToolStripMenuItem.Text = "Manual"
            ZoomToolStripMenuItem1.Text = "Zoom"
            InToolStripMenuItem.Text = "In"
            InToolStripMenuItem.ShortcutKeyDisplayString = "Up Arrow"
            OutToolStripMenuItem.Text = "Out"
            OutToolStripMenuItem.ShortcutKeyDisplayString = "Down Arrow"
            AutoToolStripMenuItem.Text = "Auto"
            FastToolStripMenuItem.Text = "Fast"
            MediumToolStripMenuItem.Text = "Medium"
            SlowToolStripMenuItem.Text = "Slow"
            Speed1ToolStripMenuItem.Text = "Faster"
            Speed1ToolStripMenuItem1.Text = "Slower"
            ExitToolStripMenuItem.Text = "Esc"
            ExitToolStripMenuItem.ShortcutKeyDisplayString = "Escape"
        ElseIf id = 1 Then
            PlayPauseToolStripMenuItem.Text = "Reproducir/Pausa"
            PlayPauseToolStripMenuItem.ShortcutKeyDisplayString = "Barra espaciadora"
            PreviousToolStripMenuItem.Text = "Anterior"
            PreviousToolStripMenuItem.ShortcutKeyDisplayString = "Flecha izquierda"
            NextToolStripMenuItem.Text = "Próximo"
            NextToolStripMenuItem.ShortcutKeyDisplayString = "Flecha derecha"
            SizeModeToolStripMenuItem.Text = "Modo de tamaño"
            NormalToolStripMenuItem.Text = "Normal"
            StretchToolStripMenuItem.Text = "Estirar"
            ZoomToolStripMenuItem.Text = "Enfocar"
            ManualToolStripMenuItem.Text = "Manual"
            ZoomToolStripMenuItem1.Text = "Enfocar"
            InToolStripMenuItem.Text = "En"
            InToolStripMenuItem.ShortcutKeyDisplayString = "Flecha arriba"
            OutToolStripMenuItem.Text = "Fuera"
            OutToolStripMenuItem.ShortcutKeyDisplayString = "Flecha abajo"
            AutoToolStripMenuItem.Text = "Auto"
            FastToolStripMenuItem.Text = "Rápido"
            MediumToolStripMenuItem.Text = "Medio"
            SlowToolStripMenuItem.Text = "Despacio"
            Speed1ToolStripMenuItem.Text = "Faster"
            Speed1ToolStripMenuItem1.Text = "Más lento"
            ExitToolStripMenuItem.Text = "Esc"
            ExitToolStripMenuItem.ShortcutKeyDisplayString = "Escapar"
        ElseIf id = 2 Then
            PlayPauseToolStripMenuItem.Text = "Redare/Pauză"
            PlayPauseToolStripMenuItem.ShortcutKeyDisplayString = "Spatiu"
            PreviousToolStripMenuItem.Text = "Anterior"
            PreviousToolStripMenuItem.ShortcutKeyDisplayString = "Săgeată stânga"
            NextToolStripMenuItem.Text = "Următor"
            NextToolStripMenuItem.ShortcutKeyDisplayString = "Săgeată dreapta"
            SizeModeToolStripMenuItem.Text = "Mod de dimensiune"
            NormalToolStripMenuItem.Text = "Normal"
            StretchToolStripMenuItem.Text = "Intinde"
            ZoomToolStripMenuItem.Text = "Zoom"
            ManualToolStripMenuItem.Text = "Manual"
            ZoomToolStripMenuItem1.Text = "Zoom"
            InToolStripMenuItem.Text = "In"
            InToolStripMenuItem.ShortcutKeyDisplayString = "Săgeată în sus"
            OutToolStripMenuItem.Text = "Afară"
            OutToolStripMenuItem.ShortcutKeyDisplayString = "Săgeată jos"
            AutoToolStripMenuItem.Text = "Auto"
            FastToolStripMenuItem.Text = "Rapid"
            MediumToolStripMenuItem.Text = "Medium"
            SlowToolStripMenuItem.Text = "Lent"
            Speed1ToolStripMenuItem.Text = "Mai repede"
            Speed1ToolStripMenuItem1.Text = "Mai Incet"
            ExitToolStripMenuItem.Text = "Esc"
            ExitToolStripMenuItem.ShortcutKeyDisplayString = "Escape"
        End If
        SetSize()
    End Sub
    ''' <summary>
    ''' Maps SMode to the picture box mode only; unlike the menu handlers it neither sets bounds nor
    ''' saves settings. Manual and Zoom share PictureBoxSizeMode.Zoom.
    ''' </summary>
    Public Sub SetSize()
        If SMode = SizeMode.Manual Then
            pbSlide.SizeMode = PictureBoxSizeMode.Zoom
        ElseIf SMode = SizeMode.Normal Then
            pbSlide.SizeMode = PictureBoxSizeMode.Normal
        ElseIf SMode = SizeMode.Strech Then
            pbSlide.SizeMode = PictureBoxSizeMode.StretchImage
        ElseIf SMode = SizeMode.Zoom Then
            pbSlide.SizeMode = PictureBoxSizeMode.Zoom
        End If
        CheckAndStart()
    End Sub

    Private Sub cmsMenu_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles cmsMenu.Opening
        ' The zoom submenu is enabled only in Manual, the one mode in which its items change
        ' pbSlide's size.
        If SMode = SizeMode.Manual Then
            ZoomToolStripMenuItem1.Enabled = True
        Else
            ZoomToolStripMenuItem1.Enabled = False
        End If
    End Sub

    'Win32 Libs voor keyboardevents in een form
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Int32) As Short

    'Enumeraties
    Enum SizeMode
        ''' <summary>
        ''' Declared order gives Normal 0, Zoom 1, Strech 2, Manual 3. This differs from the numbers
        ''' the menu handlers save in My.Settings.SlideSizeMode, so any code reading that setting
        ''' has to map it explicitly.
        ''' </summary>
        Normal
        Zoom
        Strech
        Manual
    End Enum
    ''' <summary>
    ''' Play lets tmrChange advance slides; Pause keeps it stopped until PlayPauseToolStripMenuItem
    ''' switches back.
    ''' </summary>
    Enum PlayStateMode
        Play
        Pause
    End Enum
    ''' <summary>
    ''' Selects which status text WriteInfoMessage builds: the timer interval, the one-based photo
    ''' counter or the play state.
    ''' </summary>
    Enum WIMType
        Interval
        Index
        State
    End Enum
    ''' <summary>
    ''' Selects the word RetriveMsgInfo localizes: the label for the photo counter or the play-state
    ''' word.
    ''' </summary>
    Enum msgrType
        Pics
        Status
    End Enum

End Class
