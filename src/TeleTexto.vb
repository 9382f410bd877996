''' <summary>
''' Shows teletext pages from broadcasters' websites in an embedded browser control, chosen from a
''' row of link labels. Each link handler writes a caption naming the source into Label1, then
''' points the browser control at that source's page. The buttons drive the same control for back,
''' stop, forward, reload and print. The form keeps no page history of its own and relies entirely
''' on the control's.
''' </summary>
Public Class TeleTexto

    ''' <summary>
    ''' Every handler below uses controls that InitializeComponent creates, so the Load event and
    ''' any click can only find them because this constructor has already run it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub TeleTexto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading the blank page makes the control start empty instead of opening any start page
        ' of its own. Label1 is emptied so that no source name appears until a link is clicked.
        wbTeleTexto.Navigate("about:blank")
        Label1.Text = ""
    End Sub

    ''' <summary>
    ''' Every link handler follows the same two steps: caption first, then Navigate. Navigate
    ''' returns once the request starts, so the caption changes before the page arrives and still
    ''' names the source if that site fails to load. A new source needs a LinkLabel and a handler of
    ''' this shape.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Label1.Text = "TeleTexto de Antena 3 (España)"
        wbTeleTexto.Navigate("http://www.antena3.com/teletexto/home.htm")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On Error Resume Next discards any error the control raises, for instance when there is
        ' no earlier page, so the click then has no visible effect. None of the navigation buttons
        ' touch Label1, so after going back it still names the last link clicked.
        On Error Resume Next
        wbTeleTexto.GoBack()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        ' Cancels a Navigate still in progress. Errors are swallowed the same way as for Back.
        wbTeleTexto.Stop()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        ' Mirror of Back: moves ahead in the control's own history and ignores the error when
        ' there is nothing ahead.
        wbTeleTexto.GoForward()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        ' Refresh2 without a level argument reloads the current page at the control's default
        ' refresh level. Errors are ignored as above.
        wbTeleTexto.Refresh2()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Label1.Text = "TeleTexto de TVE (España)"
        wbTeleTexto.Navigate("http://www.rtve.es/tve/teletexto/100/100_0001.htm")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Label1.Text = "TeleTexto de Cuatro (España)"
        wbTeleTexto.Navigate("http://www.teletexto-cuatro.com")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Label1.Text = "TeleTexto de TV Canaria (España)"
        wbTeleTexto.Navigate("http://www.tvcanaria.tv/WebTXT/index.php")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Label1.Text = "TeleTexto de Telemadrid (España)"
        wbTeleTexto.Navigate("http://www.teletexto-telemadrid.com/")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' With the print command and the default option, the control decides whether to show its
        ' print dialog. It prints whatever document is loaded, which is the blank page if no link
        ' has been chosen yet.
        wbTeleTexto.ExecWB(SHDocVw.OLECMDID.OLECMDID_PRINT, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_DODEFAULT, 300)
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Label1.Text = "TeleTexto de RTP (Portugal)"
        wbTeleTexto.Navigate("http://www.rtp.pt/wportal/fab-txt/100/100_0001.htm")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Label1.Text = "TeleTexto de VRT (Belgica)"
        wbTeleTexto.Navigate("http://tt.vrt.be/tt_een.php")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Label1.Text = "TeleTexto de RTL (Luxemburgo)"
        wbTeleTexto.Navigate("http://www.rtl.lu/tele/teletext/")
    End Sub


    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Label1.Text = "TeleTexto de SVT (Suecia)"
        wbTeleTexto.Navigate("http://svt.se/svttext/web/pages/100.html")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Label1.Text = "TeleTexto de ORF (Austria)"
        wbTeleTexto.Navigate("http://teletext.orf.at/")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Label1.Text = "TeleTexto de 3Sat (Alemania)"
        wbTeleTexto.Navigate("http://www.3sat.de/3vt_index.html")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Label1.Text = "TeleTexto de Bayern (Alemania)"
        wbTeleTexto.Navigate("http://br-online.de/news/bayerntext/live/")
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Label1.Text = "TeleTexto de Kabel1 (Alemania)"
        wbTeleTexto.Navigate("http://www.kabel1.de/teletext/")
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Label1.Text = "TeleTexto de N24 (Alemania)"
        wbTeleTexto.Navigate("http://www.n24.de/teletext/")
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Label1.Text = "TeleTexto de OK43 (Alemania)"
        wbTeleTexto.Navigate("http://teletext.ok43.de/teletext.html")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Label1.Text = "Saar TeleTexto (Alemania)"
        wbTeleTexto.Navigate("http://vt.sr-online.de/")
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        Label1.Text = "Sat1 TeleTexto (Alemania)"
        wbTeleTexto.Navigate("http://teletext.sat1.de/teletext/s1de/100_01.html")
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        Label1.Text = "TeleTexto de RNN (Holanda)"
        ' This handler and the next use the same page address on one host and differ only in their
        ' query-string values.
        wbTeleTexto.Navigate("http://teletekst.deitech.nl/teletekst.php?uitgever=19&editie=10&pagina=100")
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Label1.Text = "TeleTexto de TMF (Holanda)"
        wbTeleTexto.Navigate("http://teletekst.deitech.nl/teletekst.php?uitgever=28&editie=11&pagina=100")
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        Label1.Text = "TeleTexto de TEDEgazeta (Polonia)"
        ' Like every other link, the target is a fixed string in the handler. Repointing a source
        ' means editing it here and keeping the caption above in step.
        wbTeleTexto.Navigate("http://www.tedegazeta.pl/tele_frm.html")
    End Sub
End Class
