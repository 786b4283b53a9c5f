''' <summary>
''' Runs each test's body on one thread, the way the program runs on its UI thread, and lets the
''' message loop run the forms' timers and answer their modal dialogs.
''' </summary>
Friend Module Ui
    Private ReadOnly Bodies As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim loopThread As New Thread(Sub()
                                         For Each body As Action In Bodies.GetConsumingEnumerable()
                                             body()
                                         Next
                                     End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        Return loopThread
    End Function

    ''' <summary>Runs body on the UI thread after a fresh start of the main window in an empty current directory.</summary>
    Friend Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Bodies.Add(Sub()
                           Try
                               Fresh()
                               body()
                           Catch ex As Exception
                               failure = ex
                           End Try
                           done.Set()
                       End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Fresh()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            open.Dispose()
        Next
        For Each defaultInstance As Reflection.PropertyInfo In Program.Forms.GetType().GetProperties()
            defaultInstance.SetValue(Program.Forms, Nothing)
        Next
        Directory.SetCurrentDirectory(NewFolder())
        Program.Forms.Form1.Show()
    End Sub

    Friend Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    ''' <summary>Lets the message loop run until done is true.</summary>
    Friend Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(10)
        Do Until done()
            If Date.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Answers the next modal dialog, once it is open, from the message loop.</summary>
    Friend Sub Answer(ByVal reply As Action(Of Form))
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                                  If dialog IsNot Nothing Then
                                      poll.Dispose()
                                      reply(dialog)
                                  End If
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Clicks the button of an open dialog that bears this text.</summary>
    Friend Sub Press(ByVal dialog As Form, ByVal text As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>The text of an open message box.</summary>
    Friend Function Message(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>Does click, answers the message box that it opens with OK, and returns its text.</summary>
    Friend Function Said(ByVal click As Action) As String
        Dim text As String = Nothing
        Answer(Sub(box)
                   text = Message(box)
                   box.DialogResult = DialogResult.OK
               End Sub)
        click()
        Return text
    End Function

    ''' <summary>Raises a pointer event (OnClick, OnMouseDown, OnMouseMove, OnMouseUp) on a control, as the pointer does.</summary>
    Friend Sub Mouse(ByVal target As Control, ByVal handler As String, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    ''' <summary>Writes a picture whose four quarters are red, blue, green and white.</summary>
    Friend Function Picture(ByVal file As String, ByVal width As Integer, ByVal height As Integer, ByVal format As Imaging.ImageFormat) As String
        Using image As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(image)
                g.FillRectangle(Brushes.Red, 0, 0, width \ 2, height \ 2)
                g.FillRectangle(Brushes.Blue, width \ 2, 0, width, height \ 2)
                g.FillRectangle(Brushes.Green, 0, height \ 2, width \ 2, height)
                g.FillRectangle(Brushes.White, width \ 2, height \ 2, width, height)
            End Using
            image.Save(file, format)
        End Using
        Return file
    End Function

    ''' <summary>Opens a folder through Open > Open Folder of Images and waits for Timer1 to list it.</summary>
    Friend Sub OpenFolder(ByVal folder As String)
        Dim main As Global.WelriTia.Form1 = Program.Forms.Form1
        main.openfolder.SelectedPath = folder
        Answer(Sub(dialog) Press(dialog, "OK"))
        main.OpenFolderOfImagesToolStripMenuItem.PerformClick()
        WaitFor(Function() Not main.Timer1.Enabled)
    End Sub
End Module
