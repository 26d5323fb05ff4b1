Module Helpers

    ''' <summary>
    ''' Shows a new Form1 started from the given folder, as the program starts it, and lets its
    ''' Load run.
    ''' </summary>
    Function ShowForm1(ByVal strFolder As String) As Form1

        Environment.CurrentDirectory = strFolder
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f

    End Function

    ''' <summary>
    ''' A new empty folder; given the three ad flags, it holds a Resources.resx with them.
    ''' </summary>
    Function NewFolder(Optional ByVal blnLeftAd As Boolean? = Nothing, Optional ByVal blnRightAd As Boolean = False, Optional ByVal blnBottomAd As Boolean = False) As String

        Dim strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(strFolder)
        If blnLeftAd.HasValue Then
            Using w As New Resources.ResXResourceWriter(IO.Path.Combine(strFolder, "Resources.resx"))
                w.AddResource("txtName", "Layout test")
                w.AddResource("chkInsertLeftAd", blnLeftAd.Value.ToString())
                w.AddResource("chkInsertRightAd", blnRightAd.ToString())
                w.AddResource("chkInsertBottomAd", blnBottomAd.ToString())
                w.AddResource("left_png", New Drawing.Bitmap(160, 600))
                w.AddResource("right_png", New Drawing.Bitmap(160, 600))
                w.AddResource("bottom_png", New Drawing.Bitmap(728, 90))
            End Using
        End If
        Return strFolder

    End Function

    ''' <summary>
    ''' Runs a click that opens a modal dialog, closes the dialog once it shows and returns it.
    ''' </summary>
    Function CloseDialogOf(ByVal click As Action) As Form

        Dim frmDialog As Form = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms
                                   If Not TypeOf frm Is Form1 Then frmDialog = frm
                               Next
                               If frmDialog IsNot Nothing Then
                                   t.Stop()
                                   frmDialog.Close()
                               End If
                           End Sub
        t.Start()
        click()
        t.Dispose()
        Return frmDialog

    End Function

    ''' <summary>
    ''' The text of a message box that Mono shows as a form of its own.
    ''' </summary>
    Function MessageOf(ByVal frmMessage As Form) As String

        Return frmMessage.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frmMessage)

    End Function

    ''' <summary>
    ''' Raises an event of a control as the user's key or click would, through its On... method.
    ''' </summary>
    Sub Raise(ByVal c As Control, ByVal strMethod As String, ByVal e As EventArgs)

        c.GetType().GetMethod(strMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})

    End Sub

    ''' <summary>
    ''' Starts the program in its own process, from the given folder, as the README starts it.
    ''' </summary>
    Function StartProgram(ByVal strFolder As String) As Diagnostics.Process

        Dim psi As New ProcessStartInfo("mono", ControlChars.Quote & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlogEqualizer.exe") & ControlChars.Quote) With {.WorkingDirectory = strFolder, .UseShellExecute = False}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Diagnostics.Process.Start(psi)

    End Function

    ''' <summary>
    ''' The X window whose title fits the pattern, once it shows and has had a second to settle.
    ''' </summary>
    Function WindowOf(ByVal strTitle As String) As String

        Dim strWindow As String = Xdotool("search --sync --onlyvisible --name """ & strTitle & """").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)(0)
        Threading.Thread.Sleep(1000)
        Return strWindow

    End Function

    ''' <summary>
    ''' Runs xdotool, which clicks and types on the X display as a person would, and returns what it
    ''' printed; one that waits for a window gives up after 20 seconds.
    ''' </summary>
    Function Xdotool(ByVal strArguments As String) As String

        Using p As Diagnostics.Process = Diagnostics.Process.Start(New ProcessStartInfo("xdotool", strArguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            If Not p.WaitForExit(20000) Then p.Kill()
            Return p.StandardOutput.ReadToEnd()
        End Using

    End Function

End Module
