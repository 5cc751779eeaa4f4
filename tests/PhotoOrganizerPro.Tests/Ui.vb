''' <summary>
''' Runs the tests on one UI thread, as the program does: its default forms (My.Forms) belong to
''' the thread that made them. Helpers start the main form, answer modal dialogs with a Windows
''' Forms timer, and run a sort from the main form.
''' </summary>
Module Ui
    Private ReadOnly queue As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                For Each work In queue.GetConsumingEnumerable()
                                    work()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            queue.Add(Sub()
                          Try
                              test()
                          Catch ex As Exception
                              failure = ex
                          End Try
                          done.Set()
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ReadOnly Property MainForm As Global.PhotoOrganizerPro.PhotoOrganizerPro
        Get
            Return App.Forms.PhotoOrganizerPro
        End Get
    End Property

    ReadOnly Property Info As Global.PhotoOrganizerPro.info
        Get
            Return App.Forms.info
        End Get
    End Property

    ReadOnly Property Picker As Global.PhotoOrganizerPro.VyberJazyka
        Get
            Return App.Forms.VyberJazyka
        End Get
    End Property

    ReadOnly Property Settings As Global.PhotoOrganizerPro.My.MySettings
        Get
            Return Global.PhotoOrganizerPro.My.MySettings.Default
        End Get
    End Property

    ''' <summary>A fresh start of the program: new default forms, then the main form's Load.</summary>
    Function Start(language As String) As Global.PhotoOrganizerPro.PhotoOrganizerPro
        App.Forms.PhotoOrganizerPro = Nothing
        App.Forms.info = Nothing
        App.Forms.VyberJazyka = Nothing
        Settings.Language = language
        Dim main = MainForm
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>A start in English with the sort settings at one known state, which tests then change.</summary>
    Sub StartSorting()
        Start("en")
        Settings.FileName = 1
        Settings.MonthsNames = 1
        Settings.Subfolders = False
        Settings.CopyDuplicates = False
    End Sub

    ''' <summary>Runs act while a timer waits for a shown form of the given type and hands it to answer.</summary>
    Sub WithDialog(typeName As String, answer As Action(Of Form), act As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   answer(dialog)
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>The text of the message box that act shows, which is then closed; Nothing if none.</summary>
    Function MessageOf(act As Action) As String
        Dim text As String = Nothing
        WithDialog("MessageBoxForm", Sub(box)
                                         text = CStr(box.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                         box.Close()
                                     End Sub, act)
        Return text
    End Function

    ''' <summary>Runs a sort from the main form, as the pick buttons and the sort button do; whileRunning runs before the run can end.</summary>
    Sub Sort(source As String, target As String, Optional whileRunning As Action = Nothing)
        MainForm.TextBoxVybratSlozkuSfotkami.Text = source
        MainForm.SlozkaSfotkamiDialog.SelectedPath = source
        MainForm.TextBoxVybratCilovouSlozku.Text = target
        MainForm.CilovaSlozkaDialog.SelectedPath = target
        MainForm.RoztriditFotkyBtn.PerformClick()
        If whileRunning IsNot Nothing Then whileRunning()
        Dim deadline = DateTime.Now.AddSeconds(30)
        Do While Not MainForm.RoztriditFotkyBtn.Enabled AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(MainForm.RoztriditFotkyBtn.Enabled, "the sort did not finish")
    End Sub

    ''' <summary>A new empty folder.</summary>
    Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "pop-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Copies a photo of TestData into folder under the given name.</summary>
    Function Photo(name As String, folder As String, Optional newName As String = Nothing) As String
        Dim copy = Path.Combine(folder, If(newName, name))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData", name), copy)
        Return copy
    End Function
End Module
