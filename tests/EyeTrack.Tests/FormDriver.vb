' Drives Form1 as its user does: the window opens as the program opens it, the mouse pointer
' stands in for the gaze, and the message loop runs while the program works.
Friend Module FormDriver

    ''' <summary>Opens a new main window and lets Form1_Load and its threads finish.</summary>
    Friend Function OpenForm() As Form1
        Dim form As New Form1()
        form.Show()
        Pump(300)
        Return form
    End Function

    Friend Sub Pump(ByVal milliseconds As Integer)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < milliseconds
    End Sub

    Friend Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal timeout As Integer = 5000) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > timeout Then
                Return False
            End If
            Pump(20)
        Loop
        Return True
    End Function

    ''' <summary>Rests the pointer on the middle of a control for the given time.</summary>
    Friend Sub Dwell(ByVal target As Control, ByVal milliseconds As Integer)
        Cursor.Position = target.PointToScreen(New Point(target.Width \ 2, target.Height \ 2))
        Pump(milliseconds)
    End Sub

    ''' <summary>Rests the pointer on the status bar, where no button is.</summary>
    Friend Sub LookAway(ByVal form As Form1)
        Dwell(form.StatusStrip1, 100)
    End Sub

    ''' <summary>Removes what earlier runs saved under HKEY_CURRENT_USER\Biivo.</summary>
    Friend Sub ForgetSettings()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Biivo", False)
    End Sub

    ''' <summary>Runs the action and returns the text of the message box it leads to, closed.</summary>
    Friend Function DialogTextDuring(ByVal form As Form1, ByVal action As Action) As String
        Dim shown As String = ""
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If dialog IsNot form Then
                            shown = String.Join("|", dialog.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                Where(Function(field) field.FieldType Is GetType(String)).Select(Function(field) CStr(field.GetValue(dialog))))
                            dialog.Close()
                        End If
                    Next
                End Sub
            closer.Start()
            action()
            PumpUntil(Function() shown <> "")
        End Using
        Return shown
    End Function

    ''' <summary>Collects what the speech stand-in says while the action runs.</summary>
    Friend Function SpeechDuring(ByVal action As Action) As String
        Dim original As IO.TextWriter = Console.Out
        Dim said As New IO.StringWriter()
        Console.SetOut(said)
        Try
            action()
        Finally
            Console.SetOut(original)
        End Try
        Return said.ToString()
    End Function

End Module
