' Plays a live stream chosen from a tree of webcams and radio stations. Selecting a node compares
' its text against a fixed set of captions. On a match, the handler fills the country label and
' the description label and hands a stream address to the player control. The labels and the
' player keep their last values until another matching node is selected. Closing the form opens a
' new Form1.
Option Strict Off
Option Explicit On 
Public Class frmWebcam

    ''' <summary>
    ''' InitializeComponent must run before any event can fire, because it creates TreeView1, both
    ''' labels and mpWebcam, which the selection handler uses directly.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' Each close creates a brand-new Form1 instance rather than reusing one, so any Form1 already
    ''' open stays separate from the one shown here.
    ''' </summary>
    Private Sub frmWebcam_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim f As New Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' The whole match rests on exact equality with e.Node.Text, so a tree caption and its string
    ''' here must stay identical. A node whose text matches none of the captions changes nothing on
    ''' screen. Every If is tested even after a hit, but all captions are distinct, so at most one
    ''' block runs per selection. To add a source, add a tree node and a matching block with its own
    ''' three assignments.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        If e.Node.Text = "Paring" Then
            LabelPais.Text = "Rumanía"
            LabelGenero.Text = "Pista de Ski, en Montañas Paring"
            ' The address goes to the player as a plain string. Both http and mms addresses are
            ' used in these blocks, and none is checked here.
            mpWebcam.URL = "http://84.247.52.252:8084/"
        End If

        If e.Node.Text = "Tenby" Then
            LabelPais.Text = "UK"
            LabelGenero.Text = "-"
            mpWebcam.URL = "mms://62.197.40.232/harbour"
        End If

        If e.Node.Text = "ZeeZicht1" Then
            LabelPais.Text = "Holanda"
            LabelGenero.Text = "Vista de Scheveningen"
            mpWebcam.URL = "http://zeezicht.krekr.nl/es.asx"
        End If

        If e.Node.Text = "Style FM" Then
            LabelPais.Text = "Japon"
            LabelGenero.Text = "Emisora de Radio"
            mpWebcam.URL = "http://210.169.226.121/live"
        End If

        If e.Node.Text = "Glz" Then
            LabelPais.Text = "Israel"
            LabelGenero.Text = "Emisora de Radio"
            mpWebcam.URL = "http://glz.msn.co.il/images/video/GlzVideo.asx"
        End If

        ' A caption may contain spaces and digits; the comparison treats it as literal text.
        If e.Node.Text = "106.9 FM" Then
            LabelPais.Text = "Grecia"
            LabelGenero.Text = "Emisora de Radio"
            mpWebcam.URL = "mms://67.15.143.16/video-greek-radio"
        End If

        If e.Node.Text = "Ring FM" Then
            LabelPais.Text = "Estonia"
            LabelGenero.Text = "Emisora de Radio"
            mpWebcam.URL = "mms://wms5.neti.tv/ringfm"
        End If

        If e.Node.Text = "SunDiegoLive.com" Then
            LabelPais.Text = "USA"
            LabelGenero.Text = "Vista de la Ciudad de San Diego"
            mpWebcam.URL = "http://www.SunDiegoLive.com/asx/PL1-CNSSDTX-H559fseeqgiio.asx"
        End If

        If e.Node.Text = "Honolulu Traffic Cams" Then
            LabelPais.Text = "USA"
            LabelGenero.Text = "Vista del Tráfico"
            mpWebcam.URL = "http://wmserver.netenterprise.net/olelo-leg1"
        End If

        If e.Node.Text = "Camelback Ski Area" Then
            LabelPais.Text = "USA"
            LabelGenero.Text = "Pista de Ski"
            mpWebcam.URL = "http://24.229.80.201:8080/camelback"
        End If

        If e.Node.Text = "Blue Mountain Ski Area" Then
            LabelPais.Text = "USA"
            LabelGenero.Text = "Pista de Ski"
            mpWebcam.URL = "http://24.229.2.81:8080/snowcam"
        End If

        If e.Node.Text = "Hog's Bar Cam" Then
            LabelPais.Text = "USA"
            LabelGenero.Text = "Bar en Florida (USA)"
            mpWebcam.URL = "http://hogsbarcam.floridakeysmedia.com/hogsbreath/hogsbarcam.asx"
        End If

        If e.Node.Text = "KFHX" Then
            LabelPais.Text = "USA"
            LabelGenero.Text = "Emisora de radio"
            mpWebcam.URL = "http://www.kfhx.com/KFHX_STEREO_TV.asx"
        End If

        If e.Node.Text = "DGT Madrid" Then
            LabelPais.Text = "España"
            LabelGenero.Text = "Camaras de Dirección General de Tráfico, en Madrid"
            mpWebcam.URL = "mms://stream2.terra.es/wm2live2"
        End If

        If e.Node.Text = "Nativa FM" Then
            LabelPais.Text = "Brasil"
            LabelGenero.Text = "Emisora de radio"
            mpWebcam.URL = "mms://nativafmrio.interrogacaodigital.net/nativafmrio"
        End If

        If e.Node.Text = "Radio ABC FM" Then
            LabelPais.Text = "Brasil"
            LabelGenero.Text = "Emisora de radio"
            mpWebcam.URL = "mms://overserver4000.com/abcfm"
        End If

        If e.Node.Text = "Donna" Then
            LabelPais.Text = "Belgica"
            LabelGenero.Text = "Emisora de radio"
            mpWebcam.URL = "mms://streampower.belgacom.be/donnavideo"
        End If

        If e.Node.Text = "Bojangles" Then
            LabelPais.Text = "Australia"
            LabelGenero.Text = "Salón-Restaurante"
            mpWebcam.URL = "mms://media3.shiftreload.com.au/bojangles"
        End If

        If e.Node.Text = "Internetradio.de" Then
            LabelPais.Text = "Alemania"
            LabelGenero.Text = "Emisora de radio en internet"
            mpWebcam.URL = "http://my.internetradio.de/stream1.wvx"
        End If

        ' This is the last caption tested. A selection that falls through every block leaves the
        ' previous stream playing.
        If e.Node.Text = "Munchen" Then
            LabelPais.Text = "Alemania"
            LabelGenero.Text = "Tráfico"
            mpWebcam.URL = "mms://mms3.ipandmore.de/MuenchenTV"
        End If
    End Sub
End Class
