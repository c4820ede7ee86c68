<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' steps on one thread that owns the program's windows, as the program's own
''' thread does, with the settings file in a folder of the test run's own.
''' </summary>
Friend Module Ui

    Private ReadOnly jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)()
    Private ReadOnly uiThread As Threading.Thread = StartThread()

    Private Function StartThread() As Threading.Thread
        SettingsForm.filesFolderPath = IO.Path.Combine(IO.Path.GetTempPath(), "BSODScreens.Tests." & Process.GetCurrentProcess().Id)
        SettingsForm.settingsFilePath = IO.Path.Combine(SettingsForm.filesFolderPath, "settings.txt")
        Dim t As New Threading.Thread(Sub()
                                          For Each job As Action In jobs.GetConsumingEnumerable()
                                              job()
                                          Next
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the steps on the window thread and rethrows what they throw.</summary>
    Sub Run(ByVal steps As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using done As New Threading.ManualResetEventSlim()
            jobs.Add(Sub()
                         Try
                             steps()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Main window shown and reset; every other window closed or hidden.</summary>
    Function Fresh() As main_exprt
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf f Is main_nrml Then
                f.Hide()
            ElseIf Not TypeOf f Is main_exprt Then
                f.Close()
            End If
        Next
        Dim main As main_exprt = MyProject.Forms.main_exprt
        main.Show()
        main.RESETbtn.PerformClick()
        Return main
    End Function

    ''' <summary>Lets the window thread handle its messages until done is true or time is up.</summary>
    Function WaitFor(ByVal done As Func(Of Boolean), ByVal seconds As Integer) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        While Not done() AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return done()
    End Function

    ''' <summary>Runs steps that open a message box; a timer reads the box's text and closes it.</summary>
    Function BoxText(ByVal steps As Action) As String
        Dim text As String = Nothing
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms
                                            If f.GetType().Name = "MessageBoxForm" Then
                                                text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                                closer.Stop()
                                                f.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            steps()
        End Using
        Return text
    End Function

    ''' <summary>What the user's OK in a file dialog raises.</summary>
    Sub ConfirmFile(ByVal dialog As FileDialog, ByVal path As String)
        dialog.FileName = path
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New ComponentModel.CancelEventArgs()})
    End Sub
End Module
