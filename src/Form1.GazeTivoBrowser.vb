' Switches the form's eye-tracking input between a TV remote layout and a web browser layout. Each
' method first disposes the behavior maps of the other layouts, then connects one map to EyeXHost
' and registers a gaze-aware behavior for each of its buttons. Every behavior goes to the shared
' OnGaze handler. Each dwell delay is a fixed base plus the shared GAZESPEED field, so one setting
' slows or speeds every button together. The browser method enables WebBrowser1 and loads
' BrowserLink, while the TV method disables it, so the page only takes input while the browser
' layout is active.
Imports System.Speech.Synthesis 'Allows the use of speech
Imports EyeXFramework.Forms
Imports Tobii.EyeX.Framework
Imports EyeXFramework

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activates the TV layout. Maps 3 through 8 are disposed and map 2 receives the TV buttons.
    ''' Every statement sits inside an outer Try with an empty Catch, so a failure here returns
    ''' silently instead of reaching the caller.
    ''' </summary>
    Private Sub GazeTivo()
        Try
            ' Each Dispose has its own Try with an empty Catch. An exception from one map, for
            ' example one that was never created, is discarded, and the remaining maps are still
            ' disposed.
            Try 'Attempts to dispose of every BehaviorMap in the opposite layout, so there will never be more than one layout active at a time
                BehaviorMap3.Dispose()
            Catch ex As Exception

            End Try
            Try
                BehaviorMap4.Dispose()
            Catch ex As Exception

            End Try
            Try
                BehaviorMap5.Dispose()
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
                ' Disabling WebBrowser1 shares this Try with the disposal of map 8, the browser
                ' layout's map. If disabling throws, map 8 is not disposed by this call.
                ' GazeBrowser turns the control back on.
                WebBrowser1.Enabled = False
                BehaviorMap8.Dispose()
            Catch ex As Exception

            End Try
            ' Map 2 is connected to the host before any buttons are added. The Add calls that
            ' follow then fill the map that GazeTivo activates.
            EyeXHost.Connect(BehaviorMap2) 'Connects the EyeXHost
            'The following code block adds a GazeAwareBehavior condition to every button on the TV layout
            BehaviorMap2.Add(GoButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' Every TV button uses a base of 200 ms plus GAZESPEED. With GAZESPEED at 0 the user
            ' dwells 200 ms before OnGaze fires, and with GAZESPEED at 300 the dwell is 500 ms.
            BehaviorMap2.Add(MainButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SelectButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(LiveButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(InfoButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(GuideButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ChannelUpButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ChannelDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(RecButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ThumbsUpButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ThumbsDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(VolumeDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(VolumeUpButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ZoomButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(TVPowerButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(InputButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' The four Select direction buttons are registered like the others. OnGaze tells them
            ' apart only by which control raised the event.
            BehaviorMap2.Add(SelectUpButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SelectRightButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SelectLeftButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SelectDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(MuteButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(PlayButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(FastForwardButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(PauseButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SlowButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(RewindButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SkipForwardButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SkipBackButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' The digit buttons run from ZeroButton to NineButton. Each one is a separate
            ' registration with the same delay as the other TV buttons.
            BehaviorMap2.Add(ZeroButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(OneButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(TwoButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ThreeButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(FourButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(FiveButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SixButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(SevenButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(EightButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(NineButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' The lettered A to D buttons follow the digits and use the same 200 ms base delay.
            BehaviorMap2.Add(AButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(BButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(CButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(DButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap2.Add(ClearButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' All Add calls share the outer Try. If one registration throws, the buttons after it
            ' get no gaze behavior, and no message is shown.
            BehaviorMap2.Add(EnterButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Activates the browser layout and mirrors GazeTivo. Maps 3 through 7 and the TV map 2 are
    ''' disposed, map 8 receives the browser buttons, and then the page is enabled and loaded.
    ''' </summary>
    Private Sub GazeBrowser()
        Try
            ' The per-map Try blocks let a failed Dispose be skipped without stopping the disposal
            ' of the maps that follow.
            Try 'Attempts to dispose of every BehaviorMap in the opposite layout, so there will never be more than one layout active at a time
                BehaviorMap3.Dispose()
            Catch ex As Exception

            End Try
            Try
                BehaviorMap4.Dispose()
            Catch ex As Exception

            End Try
            Try
                BehaviorMap5.Dispose()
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
                ' Disposing map 2 releases the TV layout's behaviors, so TV buttons stop reacting
                ' to gaze while the browser layout is active.
                BehaviorMap2.Dispose()
            Catch ex As Exception

            End Try
            ' Map 8 is connected before its buttons are added, matching the order GazeTivo uses
            ' for map 2.
            EyeXHost.Connect(BehaviorMap8) 'Connects the EyeXHost
            'The following code block adds a GazeAwareBehavior condition to every button on the Browser layout
            BehaviorMap8.Add(Browser1Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' The numbered browser buttons all use the 200 ms base delay plus GAZESPEED.
            BehaviorMap8.Add(Browser2Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser3Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser4Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser5Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser6Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser7Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser8Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser9Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser10Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser11Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(Browser12Button, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' The left, middle and right buttons use a 300 ms base, which is 100 ms more than
            ' every other button. With GAZESPEED at 100 they need 400 ms of dwell, against 300 ms
            ' for the rest.
            BehaviorMap8.Add(BrowserLeftButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 300 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserMiddleButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 300 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserRightButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 300 + GAZESPEED
            })
            ' From here the remaining browser buttons return to the 200 ms base delay.
            BehaviorMap8.Add(BrowserTopButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserScrollDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserScanButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserTabButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserDownButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            BehaviorMap8.Add(BrowserGoButton, New GazeAwareBehavior(AddressOf OnGaze) With {
                .DelayMilliseconds = 200 + GAZESPEED
            })
            ' WebBrowser1 is re-enabled only after every registration succeeds. If any earlier Add
            ' throws, the outer Catch skips this line and the next, leaving the browser disabled
            ' and not navigated.
            WebBrowser1.Enabled = True
            ' Navigates to whatever address BrowserLink holds when the layout is shown. Each
            ' switch to the browser layout reloads that page.
            WebBrowser1.Navigate(BrowserLink)
        Catch ex As Exception

        End Try
    End Sub
End Class
