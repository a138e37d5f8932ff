' Declares one part of the designer-generated Form1 class: private fields for a TCP connection and
' its settings, and the Friend WithEvents controls, namely four keyboard word buttons, a web
' browser with navigation, scroll and numbered buttons, a timer, an EyeX behavior map, a speed
' text box with its save button, and the tab control.
Imports System.Net.Sockets
Imports System.ComponentModel
Imports System
Imports System.Threading
Imports System.Speech
Imports System.Diagnostics.Debug
Imports System.Net.NetworkInformation
Imports EyeXFramework.Forms
Imports EyeXFramework

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These private fields are shared by every part of the partial class. clientS and streamS stay
    ''' Nothing until some code assigns them, so any member that reads them must handle the
    ''' unconnected case.
    ''' </summary>
    Dim clientS As TcpClient
    ''' <summary>
    ''' comPORT starts as Nothing and bytecNT starts at 0, so code that reads them before they are
    ''' assigned sees those values.
    ''' </summary>
    Dim comPORT As String
    Dim bytecNT As Integer
    Dim streamS As NetworkStream


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to these controls through Handles
    ''' clauses. Assigning a new instance to one of these fields moves those handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents KeyboardWord4Button As System.Windows.Forms.Button
    Friend WithEvents KeyboardWord3Button As System.Windows.Forms.Button
    Friend WithEvents KeyboardWord2Button As System.Windows.Forms.Button
    Friend WithEvents KeyboardWord1Button As System.Windows.Forms.Button
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents BrowserScrollDownButton As System.Windows.Forms.Button
    Friend WithEvents BrowserUpButton As System.Windows.Forms.Button
    Friend WithEvents BrowserDownButton As System.Windows.Forms.Button
    Friend WithEvents BrowserTopButton As System.Windows.Forms.Button
    Friend WithEvents BrowserLeftButton As System.Windows.Forms.Button
    Friend WithEvents BrowserRightButton As System.Windows.Forms.Button
    Friend WithEvents BrowserMiddleButton As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can change controls such
    ''' as WebBrowser1 directly.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents BrowserScanButton As System.Windows.Forms.Button
    Friend WithEvents BrowserGoButton As System.Windows.Forms.Button
    Friend WithEvents Browser12Button As System.Windows.Forms.Button
    Friend WithEvents Browser10Button As System.Windows.Forms.Button
    Friend WithEvents Browser8Button As System.Windows.Forms.Button
    Friend WithEvents Browser11Button As System.Windows.Forms.Button
    Friend WithEvents Browser9Button As System.Windows.Forms.Button
    Friend WithEvents Browser7Button As System.Windows.Forms.Button
    Friend WithEvents Browser6Button As System.Windows.Forms.Button
    Friend WithEvents Browser4Button As System.Windows.Forms.Button
    Friend WithEvents Browser2Button As System.Windows.Forms.Button
    Friend WithEvents Browser5Button As System.Windows.Forms.Button
    Friend WithEvents Browser3Button As System.Windows.Forms.Button
    Friend WithEvents Browser1Button As System.Windows.Forms.Button
    Friend WithEvents BrowserTabButton As System.Windows.Forms.Button
    Friend WithEvents BehaviorMap8 As EyeXFramework.Forms.BehaviorMap
    Friend WithEvents BrowserButton As System.Windows.Forms.Button
    Friend WithEvents KeyboardWebButton As System.Windows.Forms.Button
    Friend WithEvents SpeedSaveButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' SpeedTB holds text, so any speed value read from it has to be parsed before it is used as a
    ''' number.
    ''' </summary>
    Friend WithEvents SpeedTB As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
