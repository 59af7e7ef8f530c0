''' <summary>
''' Runs every test step on one STA thread, as the program runs on its UI thread: the default form
''' instances (My.Forms) belong to the thread that made them. The main window is created and shown
''' once, as My.Application does it at start.
''' </summary>
Public Module Ui
    Friend ReadOnly Property F As Global.ZENVERA.My.MyProject.MyForms
        Get
            Return Global.ZENVERA.My.MyProject.Forms
        End Get
    End Property
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread

    Private ReadOnly Starting As New Object

    Public Sub Run(ByVal step_ As Action)
        ' Test classes run in parallel: only one of them may start the UI thread.
        SyncLock Starting
            If UiThread Is Nothing Then StartUiThread()
        End SyncLock
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         step_()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub StartUiThread()
        UiThread = New Thread(Sub()
                                  For Each a As Action In Work.GetConsumingEnumerable()
                                      a()
                                  Next
                              End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.IsBackground = True
        UiThread.Start()
        Run(Sub()
                ' The program reads its data beside the running executable, which here is the test host.
                Dim here As String = AppDomain.CurrentDomain.BaseDirectory
                If here <> Application.StartupPath Then IO.File.Copy(IO.Path.Combine(here, "default_data.zalridor"), IO.Path.Combine(Application.StartupPath, "default_data.zalridor"), True)
                F.MDIParent1.Show()
                Pump(300)
            End Sub)
    End Sub

    ''' <summary>Lets the message loop run for the given time, so timers and events fire.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Runs action while each open form is passed to look every 50 ms.</summary>
    Private Sub Watching(ByVal look As Action(Of Form), ByVal action As Action)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   look(f)
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
    End Sub

    ''' <summary>
    ''' Runs action and closes every message box it opens, returning their texts; seen runs as
    ''' each box is found, before it is closed.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal seen As Action = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Watching(Sub(f)
                     If f.GetType.Name.Contains("MessageBox") Then
                         If seen IsNot Nothing Then seen()
                         Dim fld = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                         texts.Add(If(fld Is Nothing, f.Text, CStr(fld.GetValue(f))))
                         f.Close()
                     End If
                 End Sub, action)
        Return texts
    End Function

    ''' <summary>
    ''' Runs action and answers the file dialog it opens by entering path and pressing its Open/Save button.
    ''' </summary>
    Public Sub Choosing(ByVal path As String, ByVal action As Action)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Watching(Sub(f)
                     If f.GetType.Name = "DialogForm" Then
                         Dim dialog As Object = f.GetType.GetField("owner", flags).GetValue(f)
                         CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = path
                         CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                     End If
                 End Sub, action)
    End Sub

    ''' <summary>Runs answer on dialog the first time it shows.</summary>
    Public Sub Once(ByVal dialog As Form, ByVal answer As Action)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If dialog.Visible Then
                                   t.Stop()
                                   answer()
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Runs the form's own event handler of that name, as its event does.</summary>
    Public Sub Raise(ByVal form As Form, ByVal handler As String)
        form.GetType.GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Returns control after checking that page shows it, as a user reaches it.</summary>
    Public Function Through(Of T As Control)(ByVal page As Control, ByVal control As T) As T
        Assert.True(page.Contains(control), control.Name & " is not on " & page.Name)
        Return control
    End Function

    ''' <summary>Lets the message loop run until the transfer in progress has stopped.</summary>
    Public Sub PumpUntilStopped()
        Dim until As Date = Now.AddSeconds(30)
        Do Until F_MSCommStop OrElse Now > until
            Pump(50)
        Loop
    End Sub

    ''' <summary>A new data file name in the temporary folder, for a test to save to or open.</summary>
    Public Function TempFile() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "zenvera-" & Guid.NewGuid().ToString("N") & ".zalridor")
    End Function

    Public Function Bytes(ByVal address As Integer, ByVal count As Integer) As Byte()
        Dim b(count - 1) As Byte
        Array.Copy(EEPROM_Byte, address, b, 0, count)
        Return b
    End Function
End Module
