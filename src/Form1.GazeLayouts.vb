' Four routines switch which set of on-screen buttons react to the eye tracker by swapping which
' shared BehaviorMap field is live. Each one first disposes every map from BehaviorMap2 to
' BehaviorMap8 except its own, disables WebBrowser1, and then connects its own map to EyeXHost. It
' then registers a GazeAwareBehavior on each button of that screen. Every behavior routes to the
' same OnGaze handler, so that handler receives gaze events from whichever screen was set up last.
Imports System
Imports System.Timers
Imports EyeXFramework
Imports System.IO.Ports
Imports System.Media
Imports System.Speech.Synthesis
Imports Shell32
Imports System.Threading.Thread
Imports EyeXFramework.Forms
Imports Tobii.EyeX.Framework

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the prayer screen's buttons gaze-aware through BehaviorMap6, after tearing down the
    ''' maps the other screens use.
    ''' </summary>
    Private Sub GazePrayer()
        ' The outer Try catches exceptions from Connect and the Add calls. If one of them throws,
        ' the buttons after it stay unregistered and nothing is reported.
        Try
            Try
                ' Each Dispose sits in its own Try so a failing Dispose on one map does not skip
                ' disposing the rest.
                BehaviorMap4.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap5.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap2.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap3.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap7.Dispose()
            Catch ex As Exception
            End Try
            Try
                ' The browser is disabled before BehaviorMap8 is disposed and inside the same Try.
                ' If setting Enabled throws, BehaviorMap8 is not disposed.
                WebBrowser1.Enabled = False
                BehaviorMap8.Dispose()
            Catch ex As Exception
            End Try
            ' The map is connected to the host before any behaviors are added to it, and this
            ' order is the same in all four routines.
            EyeXHost.Connect(BehaviorMap6)
            ' Only the prayer buttons scale their delay with GAZESPEED, while the other screens
            ' use a fixed 150 ms. For example, GAZESPEED = 50 gives 150 ms, the same as the other
            ' screens, and GAZESPEED = 0 gives 100 ms.
            BehaviorMap6.Add(PrayerTopButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 100 + GAZESPEED})
            BehaviorMap6.Add(PrayerBottomButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 100 + GAZESPEED})
            BehaviorMap6.Add(ScrollUpButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 100 + GAZESPEED})
            BehaviorMap6.Add(ScrollDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 100 + GAZESPEED})
            BehaviorMap6.Add(PrayerGoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 100 + GAZESPEED})
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Makes the control screen's buttons gaze-aware through BehaviorMap3, disposing every other
    ''' map from 2 to 8, including the prayer map BehaviorMap6.
    ''' </summary>
    Private Sub GazeControl()
        Try
            Try
                BehaviorMap4.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap5.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap2.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap6.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap7.Dispose()
            Catch ex As Exception
            End Try
            Try
                WebBrowser1.Enabled = False
                BehaviorMap8.Dispose()
            Catch ex As Exception
            End Try
            ' From here on, BehaviorMap3 is the only map this routine connects, so only the
            ' buttons added below get gaze behaviors from it.
            EyeXHost.Connect(BehaviorMap3)
            ' Each button gets its own behavior instance with a fixed 150 ms delay. All of them
            ' call OnGaze, which must tell the buttons apart by the control it is given.
            BehaviorMap3.Add(ControlUtilitiesButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlMusicButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlFunButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlNewsButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlCommButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlControlButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlOtherButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(Control1Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(Control2Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(Control3Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(Control4Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(Control5Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(Control6Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlStopButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlVolUpButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlVolDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlYesButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlNoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap3.Add(ControlGoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Makes the phrases screen's buttons gaze-aware through BehaviorMap4. It disposes
    ''' BehaviorMap3, which GazeControl uses, so switching from the control screen to this one
    ''' removes the control buttons' behaviors.
    ''' </summary>
    Private Sub GazePhrases()
        Try
            Try
                BehaviorMap3.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap5.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap2.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap6.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap7.Dispose()
            Catch ex As Exception
            End Try
            Try
                WebBrowser1.Enabled = False
                BehaviorMap8.Dispose()
            Catch ex As Exception
            End Try
            ' BehaviorMap4 is connected here after the other maps are disposed, so only phrase
            ' buttons keep gaze behaviors from these routines.
            EyeXHost.Connect(BehaviorMap4)
            ' Seventeen phrase buttons are registered, all with the same 150 ms delay and OnGaze
            ' handler. Adding another button needs a matching Add line here.
            BehaviorMap4.Add(PhrasesBathroomButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesFoodButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesBodyButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesGuestButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesFamilyButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesGrandkidsButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesOtherButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases1Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases2Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases3Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases4Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases5Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases6Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases7Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases8Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(Phrases9Button, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap4.Add(PhrasesGoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Makes the phone-control buttons gaze-aware through BehaviorMap5, disposing the phrases map
    ''' BehaviorMap4 along with the others from 2 to 8.
    ''' </summary>
    Private Sub GazeIphone()
        Try
            Try
                BehaviorMap3.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap4.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap2.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap6.Dispose()
            Catch ex As Exception
            End Try
            Try
                BehaviorMap7.Dispose()
            Catch ex As Exception
            End Try
            Try
                WebBrowser1.Enabled = False
                BehaviorMap8.Dispose()
            Catch ex As Exception
            End Try
            ' BehaviorMap5 is the map the other three routines dispose, so calling one of them
            ' later removes these six buttons' behaviors.
            EyeXHost.Connect(BehaviorMap5)
            ' Six buttons are registered with a fixed 150 ms delay, unaffected by GAZESPEED.
            BehaviorMap5.Add(MoveSelectButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap5.Add(MakeSelectionButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap5.Add(HomeScreenButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap5.Add(SiriButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap5.Add(IphoneGoButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
            BehaviorMap5.Add(IphoneSelectButton, New GazeAwareBehavior(AddressOf OnGaze) With {.DelayMilliseconds = 150})
        Catch ex As Exception
        End Try
    End Sub

End Class
