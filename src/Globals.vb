Module Globals

    ' The folder that holds the files the program extracts, such as Example.txt. Set in Form1_Load.
    Public strProgramDataFolder As String

    ''' <summary>
    ''' Ends the program there and then, without waiting for any window to close.
    ''' </summary>
    Public Sub KillApp()

        End

    End Sub

    ''' <summary>
    ''' Waits the given number of milliseconds while the window stays responsive.
    ''' </summary>
    Public Sub WaitMilliseconds(ByVal intMilliseconds As Integer)

        Dim swWait As Stopwatch = Stopwatch.StartNew()
        Do While swWait.ElapsedMilliseconds < intMilliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop

    End Sub

End Module
