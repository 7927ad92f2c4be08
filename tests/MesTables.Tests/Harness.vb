Imports System.Reflection

' The forms share My.Settings and one X display: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Frm_main as the program builds it, on user settings kept in a folder of the tests' own.
''' </summary>
Friend Module Harness
    Private ReadOnly SettingsFolder As String =
        IO.Path.Combine(IO.Path.GetTempPath(), "MesTables.Tests." & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Saves the default settings, changed by setUp, then shows a new Frm_main, whose Load reads
    ''' them back.
    ''' </summary>
    Function ShowForm(Optional setUp As Action(Of MySettings) = Nothing) As Frm_main
        ' Mono keeps user.config under $XDG_DATA_HOME.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", SettingsFolder)
        If IO.Directory.Exists(SettingsFolder) Then IO.Directory.Delete(SettingsFolder, True)
        MySettings.Default.Reload()
        If setUp IsNot Nothing Then setUp(MySettings.Default)
        MySettings.Default.Save()
        Return Show(New Frm_main())
    End Function

    Function Show(form As Frm_main) As Frm_main
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Pumps the form's messages, and so its timers, until condition holds.</summary>
    Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Double = 10)
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            Assert.True(DateTime.Now < limit, "Nothing changed in time.")
            Pump(0.02)
        End While
    End Sub

    Sub Pump(seconds As Double)
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < limit
    End Sub

    Sub Answer(form As Frm_main, text As String)
        form.TxtBxAnswer.Text = text
        form.BtnAnswer.PerformClick()
    End Sub

    ''' <summary>Waits for the next question after the feedback delay.</summary>
    Sub WaitNextQuestion(form As Frm_main)
        WaitUntil(Function() form.TxtBxAnswer.Enabled)
    End Sub

    ''' <summary>Raises what a user's click, key or focus change raises: OnClick, OnKeyPress...</summary>
    Function Raise(target As Control, name As String, args As Object) As Object
        Dim method As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic,
                                                              Nothing, {args.GetType()}, Nothing)
        Return method.Invoke(target, {args})
    End Function

    ''' <summary>
    ''' Runs action, letting onDialog answer each message box or dialog that it opens, else closing
    ''' it, and returns their captions. A dialog still open at the next look is closed, and said.
    ''' </summary>
    Function CloseDialogs(action As Action, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim captions As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not dialog.Visible OrElse TypeOf dialog Is Frm_main Then Continue For
                        If seen.Add(dialog) Then
                            captions.Add(dialog.Text)
                            If onDialog IsNot Nothing Then onDialog(dialog) Else dialog.Close()
                        Else
                            captions.Add("left open: " & dialog.Text)
                            dialog.Close()
                        End If
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return captions
    End Function
End Module
