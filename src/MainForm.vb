' Runs the main window of a photo slideshow: it gathers photo paths into lstPhotos, previews the
' selected one, and opens SlideForm as a modal dialog with the options chosen on the settings tab.
' The constructor restores colours, the status font and the three speed values from My.Settings.
' The Load handler then restores the language, sets LoadBase and calls SetDetails for the size
' mode. Change handlers write settings back only once LoadBase is True, so restoring values at
' startup does not save them again. SMode carries the chosen size mode from the radio buttons to
' each SlideForm.
Imports System.IO

Public Class MainForm
#Region "Global Declarations"

    ''' <summary>
    ''' Passed to SlideForm as the picture sizing choice. Here Zoom is 1 and Strech is 2, while the
    ''' stored setting read by SetDetails uses 1 for stretch and 2 for zoom.
    ''' </summary>
    Public Enum SizeMode As Integer
        Normal = 0
        Zoom = 1
        Strech = 2
        Manual = 3
    End Enum

    ''' <summary>
    ''' Selects a text in MsgStrings; only Eror has strings, so Other yields Nothing.
    ''' </summary>
    Public Enum messageType As Integer
        Eror = 0
        Other = 1
    End Enum

    ''' <summary>
    ''' False while the constructor and the first language selection in MainForm_Load run, so their
    ''' change events apply values without saving them; True from then on.
    ''' </summary>
    Public LoadBase As Boolean = False
    ''' <summary>
    ''' Size mode handed to every SlideForm; it starts as Normal (0) and is set by SetDetails and
    ''' the radio handlers.
    ''' </summary>
    Private SMode As SizeMode

#End Region


#Region "Form Level"

    ''' <summary>
    ''' Setting the NumericUpDown values raises their ValueChanged events, but LoadBase is still
    ''' False here, so nothing is written back to My.Settings.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        pbColor.BackColor = My.Settings.SlideBackColor
        lblFont.Font = My.Settings.SlideStatusFont
        pbStatusColor.BackColor = My.Settings.SlideStatusColor
        numFast.Value = My.Settings.MainFast
        NumMedium.Value = My.Settings.MainMedium
        NumSlow.Value = My.Settings.MainSlow
    End Sub

    ''' <summary>
    ''' Persists any setting changed since the last explicit Save. The colours are set first, since
    ''' a colour still at its default is saved as an empty value, which reads back as Color.Empty.
    ''' </summary>
    Private Sub MainForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.SlideBackColor = pbColor.BackColor
        My.Settings.SlideStatusColor = pbStatusColor.BackColor
        My.Settings.Save()
    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex raises cbLanguages_SelectedIndexChanged, which applies the
        ' language and logo; LoadBase is set only afterwards, so this restore is not saved again.
        cbLanguages.SelectedIndex = My.Settings.Language
        LoadBase = True

        SetDetails()
    End Sub

    ''' <summary>
    ''' Maps the stored size mode to a radio button and SMode: stored 1 gives stretch (SMode 2) and
    ''' stored 2 gives zoom (SMode 1). A stored value outside 0 to 3 matches no case and leaves both
    ''' untouched. Checking a radio here also raises its CheckedChanged handler, which, with
    ''' LoadBase now True, assigns the same mode.
    ''' </summary>
    Public Sub SetDetails()
        Select Case My.Settings.SlideSizeMode
            Case SizeMode.Normal
                radNormal.Checked = True
                SMode = SizeMode.Normal
            Case 1
                radStretch.Checked = True
                SMode = SizeMode.Strech
            Case 2
                radZoom.Checked = True
                SMode = SizeMode.Zoom
            Case SizeMode.Manual
                radManual.Checked = True
                SMode = SizeMode.Manual
        End Select
    End Sub

#End Region

#Region "Photos Tab"

    ''' <summary>
    ''' Appends every file in the user's Pictures folder, with no extension filter and without
    ''' clearing the list first, so pressing it twice adds the same paths twice; it then opens the
    ''' slideshow as the start button does.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim dir As New System.IO.DirectoryInfo(My.Computer.FileSystem.SpecialDirectories.MyPictures)

        If dir.Exists Then
            For Each clip As System.IO.FileInfo In dir.GetFiles()
                lstPhotos.Items.Add(clip.FullName)
            Next
        End If

        ' Like btnStartSlide, this needs at least two photos.
        If lstPhotos.Items.Count > 1 Then
            Dim SlideFormMe As New SlideForm(pbColor.BackColor, lblFont.Font,
                                           pbStatusColor.BackColor, SMode, CInt(numFast.Value), CInt(NumMedium.Value), CInt(NumSlow.Value), CShort(cbLanguages.SelectedIndex))

            ' maxIndex is the last valid list position: with 5 photos it is 4.
            SlideFormMe.maxIndex = lstPhotos.Items.Count - 1
            SlideFormMe.ShowDialog()
        Else
            MsgBox(MsgStrings(messageType.Eror))
        End If
    End Sub

    Private Sub FilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FilesToolStripMenuItem.Click
        ' Multiselect lets FileNames return every chosen path; each one is added only if it still
        ' exists on disk.
        Dim dialog As New OpenFileDialog
        dialog.Multiselect = True
        With dialog
            .Title = "Select the files to add"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                For Each filePath As String In .FileNames
                    If My.Computer.FileSystem.FileExists(filePath) Then
                        lstPhotos.Items.Add(filePath)
                    End If
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds each file directly inside the chosen folder; GetFiles() without arguments does not
    ''' descend into subfolders and does not filter by type.
    ''' </summary>
    Private Sub FolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FolderToolStripMenuItem.Click
        Dim dialog As New FolderBrowserDialog

        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim dir As New System.IO.DirectoryInfo(dialog.SelectedPath)
            For Each clip As System.IO.FileInfo In dir.GetFiles()
                lstPhotos.Items.Add(clip.FullName)
            Next
        End If
    End Sub

    Private Sub lstPhotos_SelectedValueChanged(sender As Object, e As EventArgs) Handles lstPhotos.SelectedValueChanged
        ' ImageLocation makes the PictureBox load the image from the path string itself.
        pbMain.ImageLocation = lstPhotos.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Requires at least two photos. SlideForm receives the options straight from the controls,
    ''' with the language index narrowed to Short.
    ''' </summary>
    Private Sub btnStartSlide_Click(sender As Object, e As EventArgs) Handles btnStartSlide.Click
        If lstPhotos.Items.Count > 1 Then
            Dim SlideFormMe As New SlideForm(pbColor.BackColor, lblFont.Font,
                                       pbStatusColor.BackColor, SMode, CInt(numFast.Value), CInt(NumMedium.Value), CInt(NumSlow.Value), CShort(cbLanguages.SelectedIndex))
            SlideFormMe.maxIndex = lstPhotos.Items.Count - 1
            SlideFormMe.ShowDialog()
        Else
            MsgBox(MsgStrings(messageType.Eror))
        End If
    End Sub


#End Region

#Region "Settings Tab"

    ''' <summary>
    ''' Picks the message text by the language combo's position: 0 English, 1 Spanish, 2 Romanian.
    ''' Any other message type or position returns Nothing.
    ''' </summary>
    Function MsgStrings(msgType As messageType) As String
        Dim str As String = Nothing

        If msgType = messageType.Eror Then
            If cbLanguages.SelectedIndex = 0 Then
                str = "In order to start a slideshow you need more than 1 photo!"
            ElseIf cbLanguages.SelectedIndex = 1 Then
                str = "Para iniciar una presentación de diapositivas se necesita más de 1 foto!"
            ElseIf cbLanguages.SelectedIndex = 2 Then
                str = "Pentru a porni slideshow'ul aveti nevoie de mai mult de 1 poza!"
            End If
        End If

        Return str
    End Function

    Private Sub pbColor_Click(sender As Object, e As EventArgs) Handles pbColor.Click
        ' The dialog opens on the current colour. The setting is saved even when the dialog is
        ' cancelled, in which case the unchanged colour is written.
        Dim dialog As New ColorDialog
        dialog.Color = pbColor.BackColor
        With dialog
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                pbColor.BackColor = .Color
            End If
        End With
        My.Settings.SlideBackColor = pbColor.BackColor
        My.Settings.Save()
    End Sub

    Private Sub pbStatusColor_Click(sender As Object, e As EventArgs) Handles pbStatusColor.Click
        ' Same flow as pbColor_Click, applied to the status colour.
        Dim dialog As New ColorDialog
        dialog.Color = pbStatusColor.BackColor
        With dialog
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                pbStatusColor.BackColor = .Color
            End If
        End With
        My.Settings.SlideStatusColor = pbStatusColor.BackColor
        My.Settings.Save()
    End Sub

    Private Sub lblFont_Click(sender As Object, e As EventArgs) Handles lblFont.Click
        ' The loop reopens the font dialog whenever ShowDialog throws, after showing the error. OK
        ' and Cancel both reach Exit Do, and the font is then saved whether or not it changed.
        Do
            Using dialog As New FontDialog()
                dialog.Font = lblFont.Font
                dialog.FontMustExist = True
                Try
                    If (dialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        Try
                            lblFont.Font = dialog.Font
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                    Exit Do
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End Using
        Loop
        My.Settings.SlideStatusFont = lblFont.Font
        My.Settings.Save()
    End Sub

    Private Sub numFast_ValueChanged(sender As Object, e As EventArgs) Handles numFast.ValueChanged
        ' Gated by LoadBase so that the constructor's restore of the value does not trigger a
        ' save; each later change is saved immediately.
        If LoadBase Then
            My.Settings.MainFast = CInt(numFast.Value)
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Same LoadBase gate as numFast_ValueChanged.
    ''' </summary>
    Private Sub NumMedium_ValueChanged(sender As Object, e As EventArgs) Handles NumMedium.ValueChanged
        If LoadBase Then
            My.Settings.MainMedium = CInt(NumMedium.Value)
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Same LoadBase gate as numFast_ValueChanged.
    ''' </summary>
    Private Sub NumSlow_ValueChanged(sender As Object, e As EventArgs) Handles NumSlow.ValueChanged
        If LoadBase Then
            My.Settings.MainSlow = CInt(NumSlow.Value)
            My.Settings.Save()
        End If
    End Sub

    Private Sub cbLanguages_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbLanguages.SelectedIndexChanged
        ' imgListLogo is indexed by the same position as cbLanguages, so it needs one image per
        ' language entry.
        pbLogo.Image = imgListLogo.Images(cbLanguages.SelectedIndex)

        If cbLanguages.SelectedIndex = 0 Then
            LanguageMod.English()
        ElseIf cbLanguages.SelectedIndex = 1 Then
            LanguageMod.Spanish()
        ElseIf cbLanguages.SelectedIndex = 2 Then
            LanguageMod.Romanian()
        End If


        ' Skipped for the first selection made in MainForm_Load, since LoadBase is still False
        ' then.
        If LoadBase Then
            My.Settings.Language = cbLanguages.SelectedIndex
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Ignored before LoadBase is set. The radio handlers keep SMode in step with the user's choice
    ''' but do not write it to My.Settings.
    ''' </summary>
    Private Sub radNormal_CheckedChanged(sender As Object, e As EventArgs) Handles radNormal.CheckedChanged
        If LoadBase Then
            SMode = SizeMode.Normal
        End If
    End Sub

    Private Sub radStretch_CheckedChanged(sender As Object, e As EventArgs) Handles radStretch.CheckedChanged
        If LoadBase Then
            SMode = SizeMode.Strech
        End If
    End Sub

    Private Sub radZoom_CheckedChanged(sender As Object, e As EventArgs) Handles radZoom.CheckedChanged
        If LoadBase Then
            SMode = SizeMode.Zoom
        End If
    End Sub

    Private Sub radManual_CheckedChanged(sender As Object, e As EventArgs) Handles radManual.CheckedChanged
        If LoadBase Then
            SMode = SizeMode.Manual
        End If
    End Sub

#End Region

End Class
