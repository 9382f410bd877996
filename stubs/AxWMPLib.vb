' Stand-in for the AxWMPLib wrapper of the Windows Media Player ActiveX control, which needs COM
' and Windows. It plays nothing and opens no connection: setting URL opens the media by name,
' fills a buffer step by step and then reports that it plays, raising the events that the forms
' handle; play and stop change the status. The status change reaches the forms from the player's
' own timer, after the call that caused it, as the real control's events do.
Namespace WMPLib

    Public Class WMPSettings
        Private _volume As Integer = 50

        ''' <summary>0 to 100; values outside are brought to the nearest end.</summary>
        Public Property volume As Integer
            Get
                Return _volume
            End Get
            Set(ByVal value As Integer)
                _volume = Math.Max(0, Math.Min(100, value))
            End Set
        End Property

        Public Property mute As Boolean
    End Class

    Public Class WMPNetwork
        Public Property bufferingProgress As Integer
    End Class

    Public Class WMPMedia
        Public ReadOnly Property name As String

        Public Sub New(ByVal name As String)
            _name = name
        End Sub
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer

        Public Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            player.Cambiar("Reproduciendo")
        End Sub

        Public Sub [stop]()
            player.Cambiar("Detenido")
        End Sub
    End Class

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_OpenStateChangeEvent
        Public newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Class _WMPOCXEvents_BufferingEvent
        Public start As Boolean

        Public Sub New(ByVal start As Boolean)
            Me.start = start
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>Percent of the buffer filled at each tick of the player's timer.</summary>
        Private Const PasoBuffer As Integer = 25
        Private Const MediaAbierta As Integer = 13
        Private WithEvents reloj As New Timer With {.Interval = 100}
        Private cargando As Boolean
        Private _URL As String = ""

        Public Event OpenStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_OpenStateChangeEvent)
        Public Event Buffering(ByVal sender As Object, ByVal e As _WMPOCXEvents_BufferingEvent)
        Public Event StatusChange(ByVal sender As Object, ByVal e As EventArgs)

        Public Property OcxState As AxHost.State
        Public Property ContainingControl As ContainerControl
        Public Property fullScreen As Boolean
        Public ReadOnly Property status As String = ""
        Public ReadOnly Property settings As New WMPLib.WMPSettings
        Public ReadOnly Property network As New WMPLib.WMPNetwork
        Public ReadOnly Property currentMedia As New WMPLib.WMPMedia("")
        Public ReadOnly Property Ctlcontrols As WMPLib.WMPControls

        ''' <summary>The last address handed to launchURL; the stand-in opens no browser.</summary>
        Public ReadOnly Property launchedURL As String

        Public Sub New()
            _Ctlcontrols = New WMPLib.WMPControls(Me)
        End Sub

        Public Property URL As String
            Get
                Return _URL
            End Get
            Set(ByVal value As String)
                _URL = value
                _currentMedia = New WMPLib.WMPMedia(NombreDe(value))
                RaiseEvent OpenStateChange(Me, New _WMPOCXEvents_OpenStateChangeEvent(MediaAbierta))
                network.bufferingProgress = 0
                cargando = True
                RaiseEvent Buffering(Me, New _WMPOCXEvents_BufferingEvent(True))
                reloj.Start()
            End Set
        End Property

        Public Sub launchURL(ByVal bstrURL As String)
            _launchedURL = bstrURL
        End Sub

        Friend Sub Cambiar(ByVal estado As String)
            cargando = False
            _status = estado
            reloj.Start()
        End Sub

        Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
            If cargando Then
                network.bufferingProgress = Math.Min(100, network.bufferingProgress + PasoBuffer)
                If network.bufferingProgress < 100 Then Return
                cargando = False
                _status = "Reproduciendo"
            End If
            reloj.Stop()
            Invalidate()
            RaiseEvent StatusChange(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The media's name: the last part of the address without its extension, else the host.</summary>
        Private Shared Function NombreDe(ByVal direccion As String) As String
            Dim uri As Uri = Nothing
            If Not System.Uri.TryCreate(direccion, UriKind.Absolute, uri) Then Return direccion
            Dim nombre As String = IO.Path.GetFileNameWithoutExtension(uri.AbsolutePath)
            Return If(nombre = "", uri.Host, nombre)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(Color.Black)
            e.Graphics.DrawString(currentMedia.name & " " & status, Font, Brushes.White, 4, 4)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
