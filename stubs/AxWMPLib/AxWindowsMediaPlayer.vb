' Stand-in for Windows Media Player's ActiveX control, which can't be had off Windows. It keeps the
' members the radio player calls: setting URL asks that address over HTTP (through http_proxy) and
' reports the outcome through the player's events. It plays no sound.
Imports System.Net

Namespace WMPLib
    Public Enum WMPPlayState
        wmppsStopped = 1
        wmppsPlaying = 3
        wmppsMediaEnded = 8
        wmppsReconnecting = 11
    End Enum

    Public Interface IWMPMedia
        ReadOnly Property name As String
    End Interface
End Namespace

Namespace AxWMPLib
    Public Class _WMPOCXEvents_BufferingEvent
    End Class

    Public Class _WMPOCXEvents_PlayStateChangeEvent
    End Class

    Public Class _WMPOCXEvents_EndOfStreamEvent
    End Class

    Public Class _WMPOCXEvents_MediaErrorEvent
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Private address As String
        Private stream As WebResponse
        Private state As WMPLib.WMPPlayState
        Private playing As WMPLib.IWMPMedia

        Public Event Buffering(ByVal sender As Object, ByVal e As _WMPOCXEvents_BufferingEvent)
        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)
        Public Event EndOfStream(ByVal sender As Object, ByVal e As _WMPOCXEvents_EndOfStreamEvent)
        Public Event MediaError(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaErrorEvent)

        ''' <summary>The designer's saved control state; there is none to keep.</summary>
        Public Property OcxState As AxHost.State

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return state
            End Get
        End Property

        Public ReadOnly Property currentMedia As WMPLib.IWMPMedia
            Get
                Return playing
            End Get
        End Property

        ''' <summary>
        ''' Setting an address drops the stream playing and connects to the new one: Buffering, then
        ''' PlayStateChange to playing on an answer, or MediaError on none. An empty address stops.
        ''' </summary>
        Public Property URL As String
            Get
                Return address
            End Get
            Set(ByVal value As String)
                address = value
                If stream IsNot Nothing Then stream.Close()
                stream = Nothing
                If String.IsNullOrEmpty(value) Then
                    state = WMPLib.WMPPlayState.wmppsStopped
                    RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent)
                    Return
                End If
                RaiseEvent Buffering(Me, New _WMPOCXEvents_BufferingEvent)
                Try
                    stream = WebRequest.Create(value).GetResponse()
                Catch ex As Exception
                    RaiseEvent MediaError(Me, New _WMPOCXEvents_MediaErrorEvent)
                    Return
                End Try
                Dim name As String = stream.Headers("icy-name")
                If String.IsNullOrEmpty(name) Then
                    Dim where As New Uri(value)
                    name = (where.Host & where.AbsolutePath).TrimEnd("/"c).Split("/"c).Last()
                End If
                playing = New Media(name)
                state = WMPLib.WMPPlayState.wmppsPlaying
                RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent)
            End Set
        End Property

        Private Class Media
            Implements WMPLib.IWMPMedia

            Private ReadOnly title As String

            Public Sub New(ByVal title As String)
                Me.title = title
            End Sub

            Public ReadOnly Property name As String Implements WMPLib.IWMPMedia.name
                Get
                    Return title
                End Get
            End Property
        End Class

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
