' Starts one of the device stand-ins from stubs/ for a test and collects what it prints.
Friend NotInheritable Class StandIn
    Implements IDisposable

    Private ReadOnly Running As Process
    Private ReadOnly PrintedText As New Text.StringBuilder()

    Friend Sub New(ByVal script As String, Optional ByVal argument As String = "")
        Dim startInfo As New ProcessStartInfo("sh", "stubs/" & script & " " & argument) With {
            .UseShellExecute = False,
            .RedirectStandardInput = True,
            .RedirectStandardOutput = True,
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        }
        Running = Process.Start(startInfo)
        Dim reader As New Threading.Thread(
            Sub()
                Dim character As Integer = Running.StandardOutput.Read()
                Do While character >= 0
                    SyncLock PrintedText
                        PrintedText.Append(ChrW(character))
                    End SyncLock
                    character = Running.StandardOutput.Read()
                Loop
            End Sub) With {.IsBackground = True}
        reader.Start()
    End Sub

    Friend ReadOnly Property Output As String
        Get
            SyncLock PrintedText
                Return PrintedText.ToString()
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' Waits for the stand-in to have printed the text. The message loop is not run meanwhile, as
    ''' under Mono Timer1's ReadExisting on an idle port waits out its ten-second ReadTimeout.
    ''' </summary>
    Friend Function HasPrinted(ByVal text As String) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until Output.Contains(text)
            If watch.ElapsedMilliseconds > 5000 Then
                Return False
            End If
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Types text at the stand-in, as a person would at its terminal.</summary>
    Friend Sub Type(ByVal text As String)
        Running.StandardInput.Write(text)
        Running.StandardInput.Flush()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Running.Kill()
        Running.WaitForExit()
    End Sub

End Class
