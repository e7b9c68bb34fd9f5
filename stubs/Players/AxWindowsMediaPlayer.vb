' Stand-in for the Windows Media Player ActiveX control (AxWMPLib / WMPLib), which does not exist
' outside Windows. It fetches nothing and plays nothing: it keeps the address it is given, reports
' the play state the real control would report, and draws the address as text.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace WMPLib

    ''' <summary>
    ''' Only three play states are defined here; the real WMPPlayState also has others, such as
    ''' paused, buffering and transitioning, which this stub never reports.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Delegate Sub _WMPOCXEvents_PlayStateChangeEventHandler(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

    ''' <summary>The player's transport controls; only stop is used.</summary>
    Public Class WMPControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub [stop]()
            player.SetState(WMPLib.WMPPlayState.wmppsStopped)
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private currentUrl As String = ""
        Private state As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Private isFullScreen As Boolean

        Public Event PlayStateChange As _WMPOCXEvents_PlayStateChangeEventHandler

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
            Ctlcontrols = New WMPControls(Me)
        End Sub

        Public ReadOnly Property Ctlcontrols As WMPControls

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As AxHost.State

        ''' <summary>A non-empty address starts playing it; an empty one stops the player.</summary>
        Public Property URL As String
            Get
                Return currentUrl
            End Get
            Set(ByVal value As String)
                currentUrl = If(value, "")
                Invalidate()
                ' Here the state changes at once, inside the setter, with a single PlayStateChange
                ' event; the real control opens the media asynchronously and reports further
                ' states before it plays.
                SetState(If(currentUrl.Length > 0, WMPLib.WMPPlayState.wmppsPlaying, WMPLib.WMPPlayState.wmppsStopped))
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return state
            End Get
        End Property

        Public Property fullScreen As Boolean
            Get
                Return isFullScreen
            End Get
            Set(ByVal value As Boolean)
                isFullScreen = value
                Invalidate()
            End Set
        End Property

        Friend Sub SetState(ByVal newState As WMPLib.WMPPlayState)
            state = newState
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(CInt(newState)))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim text As String = currentUrl & If(isFullScreen, vbCrLf & "(full screen)", "")
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
