' Stand-in for the AxSHDocVw wrapper of the Internet Explorer WebBrowser ActiveX control, which
' needs COM and Windows. It renders no page and opens no connection: it keeps the history of the
' addresses it is given, raises the events that the forms handle, and paints the current address.
Namespace SHDocVw

    Public Enum OLECMDID
        OLECMDID_PRINT = 6
    End Enum

    ''' <summary>The control takes 0 (do default) to 3 (show help) and refuses any other option.</summary>
    Public Enum OLECMDEXECOPT
        OLECMDEXECOPT_DODEFAULT = 0
    End Enum

End Namespace

Namespace AxSHDocVw

    Public Class DWebBrowserEvents2_NewWindow2Event
        Public ppDisp As Object
        Public cancel As Boolean
    End Class

    Public Class DWebBrowserEvents2_StatusTextChangeEvent
        Public text As String

        Public Sub New(ByVal text As String)
            Me.text = text
        End Sub
    End Class

    Public Class DWebBrowserEvents2_ProgressChangeEvent
        Public progress As Integer
        Public progressMax As Integer

        Public Sub New(ByVal progress As Integer, ByVal progressMax As Integer)
            Me.progress = progress
            Me.progressMax = progressMax
        End Sub
    End Class

    Public Class AxWebBrowser
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly historial As New List(Of String)
        Private posicion As Integer = -1

        Public Event NewWindow2(ByVal sender As Object, ByVal e As DWebBrowserEvents2_NewWindow2Event)
        Public Event StatusTextChange(ByVal sender As Object, ByVal e As DWebBrowserEvents2_StatusTextChangeEvent)
        Public Event ProgressChange(ByVal sender As Object, ByVal e As DWebBrowserEvents2_ProgressChangeEvent)

        Public Property OcxState As AxHost.State

        ''' <summary>The last command asked of ExecWB, such as OLECMDID_PRINT; Nothing before any.</summary>
        Public ReadOnly Property LastCommand As Object

        Public ReadOnly Property LocationURL As String
            Get
                Return If(posicion < 0, "", historial(posicion))
            End Get
        End Property

        ''' <summary>Adds the address after the current page, dropping any forward pages.</summary>
        Public Sub Navigate(ByVal URL As String)
            historial.RemoveRange(posicion + 1, historial.Count - posicion - 1)
            historial.Add(URL)
            posicion += 1
            Cargar()
        End Sub

        Public Sub GoBack()
            Ir(-1)
        End Sub

        Public Sub GoForward()
            Ir(1)
        End Sub

        Public Sub [Stop]()
            ' Nothing is ever loading, so there is nothing to stop.
        End Sub

        Public Sub Refresh2()
            Cargar()
        End Sub

        Public Sub ExecWB(ByVal cmdID As SHDocVw.OLECMDID, ByVal cmdexecopt As SHDocVw.OLECMDEXECOPT, Optional ByRef pvaIn As Object = Nothing, Optional ByRef pvaOut As Object = Nothing)
            If cmdexecopt < 0 OrElse cmdexecopt > 3 Then Throw New ArgumentException("Opción de ejecución no válida.", NameOf(cmdexecopt))
            _LastCommand = cmdID
        End Sub

        Private Sub Ir(ByVal paso As Integer)
            If posicion + paso < 0 OrElse posicion + paso >= historial.Count Then
                Throw New InvalidOperationException("No hay ninguna página a la que ir en el historial.")
            End If
            posicion += paso
            Cargar()
        End Sub

        Private Sub Cargar()
            RaiseEvent StatusTextChange(Me, New DWebBrowserEvents2_StatusTextChangeEvent(LocationURL))
            RaiseEvent ProgressChange(Me, New DWebBrowserEvents2_ProgressChangeEvent(100, 100))
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(Color.White)
            e.Graphics.DrawString(LocationURL, Font, Brushes.Black, 4, 4)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
