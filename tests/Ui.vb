Imports System.Collections.Concurrent
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Threading

''' <summary>
''' Runs every test on one thread, as the program runs on its UI thread: My.Forms keeps one
''' default MainForm per thread, and a form's timers tick on the thread that made it.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()
    Private stuck As Boolean

    Private Function StartWorker() As Thread
        Dim thread As New Thread(Sub()
                                     For Each item As Action In work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    ''' <summary>
    ''' Runs body on the UI thread. A body that never returns (a modal loop that does not end)
    ''' fails its test after a minute, and the tests after it at once.
    ''' </summary>
    Public Sub Run(body As Action)
        If stuck Then Throw New TimeoutException("An earlier test left the UI thread blocked.")
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(60000) Then
            stuck = True
            Throw New TimeoutException("The test did not return within a minute.")
        End If
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets messages and timers run for the given time.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' No saved settings and a new main window, shown as the program starts it the first time.
    ''' </summary>
    Public Function Fresh() As MainForm
        ' Mono saves user.config in LocalApplicationData/<company>/<entry assembly>_StrongName_<hash>.
        Dim data As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each company As String In If(Directory.Exists(data), Directory.GetDirectories(data), {})
            For Each saved As String In Directory.GetDirectories(company, "PhotoSlideshow.Tests_*")
                Directory.Delete(saved, True)
            Next
        Next
        App.Settings.Reload()
        App.Forms.MainForm = Nothing
        App.Forms.MainForm.Show()
        Pump(50)
        Return App.Forms.MainForm
    End Function

    ''' <summary>Photo files for the list, made once.</summary>
    Public Function Photos(count As Integer) As String()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "PhotoSlideshowTests")
        Directory.CreateDirectory(folder)
        Dim paths(count - 1) As String
        For i As Integer = 0 To count - 1
            paths(i) = Path.Combine(folder, "photo" & i & ".png")
            If Not File.Exists(paths(i)) Then
                Using picture As New Bitmap(8, 6)
                    picture.Save(paths(i), ImageFormat.Png)
                End Using
            End If
        Next
        Return paths
    End Function

    ''' <summary>
    ''' Clicks btnStartSlide (or the given button) with the given photos in the list and runs check
    ''' on the modal form it opens (the slideshow or the message box), then closes it as the
    ''' slideshow's Exit does. Returns that form, or Nothing.
    ''' </summary>
    Public Function StartSlideshow(photoPaths As String(), Optional check As Action(Of Form) = Nothing, Optional button As ToolStripItem = Nothing) As Form
        Dim main As MainForm = App.Forms.MainForm
        main.lstPhotos.Items.Clear()
        main.lstPhotos.Items.AddRange(photoPaths)
        Dim opened As Form = Nothing
        Dim failure As Exception = Nothing
        Using hook As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler hook.Tick, Sub()
                                      opened = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot main AndAlso f.Visible)
                                      If opened Is Nothing Then Return
                                      hook.Stop()
                                      Pump(100)
                                      Try
                                          If check IsNot Nothing Then check(opened)
                                      Catch ex As Exception
                                          failure = ex
                                      End Try
                                      If Not opened.IsDisposed Then
                                          opened.Close()
                                          opened.Dispose()
                                      End If
                                  End Sub
            hook.Start()
            Call If(button, main.btnStartSlide).PerformClick()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return opened
    End Function

    ''' <summary>
    ''' Clicks a slideshow item and lets the photo it loads arrive, as before a user's next click:
    ''' under Mono, PictureBox loads one ImageLocation at a time.
    ''' </summary>
    Public Sub Click(item As ToolStripItem)
        item.PerformClick()
        Pump(100)
    End Sub

    ''' <summary>Runs check on a slideshow of the given number of photos.</summary>
    Public Sub WithSlideshow(count As Integer, check As Action(Of SlideForm))
        Dim opened As Form = StartSlideshow(Photos(count), Sub(f) check(DirectCast(f, SlideForm)))
        Assert.IsType(Of SlideForm)(opened)
    End Sub
End Module
