Option Strict Off
Option Explicit On 
Partial Public Class frmRadio

    ''' <summary>
    ''' The designer controls exist only after InitializeComponent returns. Every handler in this
    ''' class reads or writes mpRadio, the two lists, the slider or the labels, so any code added to
    ''' this constructor that touches them has to go after that call, where the comment below
    ''' already places new initialization.
    ''' </summary>
    Public Sub New()
        ' The Form base is constructed first, and InitializeComponent then adds the controls to
        ' it, so these two calls have to stay in this order.
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' Every close of this window creates and shows a new Form1 instance. The close itself always
    ''' goes ahead, because e.Cancel is never set here.
    ''' </summary>
    Private Sub frmRadio_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' f is a local variable, so this class keeps no reference to the new Form1 once the
        ' handler returns. Each close of this window produces a separate Form1 instance, which
        ' lives on only because it has been shown.
        Dim f As New Form1
        ' Show is modeless and returns at once, so frmRadio keeps closing while the new Form1
        ' stays on screen. A modal ShowDialog here would instead hold this close until that form
        ' was dismissed.
        f.Show()
    End Sub

    ''' <summary>
    ''' Load runs once, before the form is first displayed, so the country list is complete before
    ''' the user can pick from it. ListBox1 starts empty and is filled only after a country is
    ''' chosen, so no station can be selected before that.
    ''' </summary>
    Private Sub frmRadio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The volume is read from the player, so the box and the slider start at the control's own
        ' volume rather than the designer's "0". The player's volume range is 0 to 100, which fits
        ' TrackBar1's Maximum of 100 and its default Minimum of 0. A value outside that range
        ' would make the TrackBar assignment on the next line throw. Assigning the number to Text
        ' relies on Option Strict Off to convert it to a string.
        lblVolumen.Text = mpRadio.settings.volume
        ' Setting Value raises the TrackBar's ValueChanged event but not Scroll. TrackBar1_Scroll
        ' is the only handler that writes the volume, so this line only moves the slider to match
        ' the player and changes nothing in the player itself.
        TrackBar1.Value = mpRadio.settings.volume
        ' The number in brackets is the count of stations that ComboBox1_SelectedIndexChanged adds
        ' for that country; "España [33]" is followed by 33 Add calls there. The count is typed by
        ' hand, so it must be updated whenever a station is added or removed. The combo box is
        ' Sorted, so the order of these Add calls does not set the displayed order.
        ComboBox1.Items.Add("España [33]")
        ' Each item string is the exact key that ComboBox1_SelectedIndexChanged compares with
        ' ComboBox1.Text. If a count here changes without the matching If being edited, that
        ' country's selection matches no branch and leaves the station list exactly as it was.
        ComboBox1.Items.Add("Alemania [7]")
        ComboBox1.Items.Add("Argentina [7]")
        ComboBox1.Items.Add("Australia [6]")
        ComboBox1.Items.Add("Brasil [5]")
        ' Counts above nine need no padding. The sorted list compares the country names before it
        ' reaches the brackets, and no two names here are equal, so the count never affects where
        ' a country appears.
        ComboBox1.Items.Add("Canada [14]")
        ComboBox1.Items.Add("Chile [8]")
        ComboBox1.Items.Add("Colombia [6]")
        ComboBox1.Items.Add("Francia [6]")
        ComboBox1.Items.Add("Holanda [7]")
        ComboBox1.Items.Add("Italia [6]")
        ComboBox1.Items.Add("Japon [2]")
        ComboBox1.Items.Add("Malta [2]")
        ' The abbreviation, the period and the space are all part of the key. The station branch
        ' for this country writes lblPais as its own literal without the bracketed count, so a
        ' rename has to reach three places in this class.
        ComboBox1.Items.Add("Rep. Dominicana [1]")
        ComboBox1.Items.Add("S. Africa [2]")
        ComboBox1.Items.Add("Senegal [1]")
        ComboBox1.Items.Add("Suiza [3]")
        ComboBox1.Items.Add("UK [2]")
        ComboBox1.Items.Add("Uruguay [1]")
        ComboBox1.Items.Add("USA [5]")
        ComboBox1.Items.Add("Peru [2]")
        ' Adding a country takes three edits that must agree: an item here with its count, an If
        ' with the same text in ComboBox1_SelectedIndexChanged, and one If per station in
        ' ListBox1_SelectedIndexChanged that sets the stream, genre, country and homepage.
        ComboBox1.Items.Add("Ecuador [3]")
    End Sub

    ''' <summary>
    ''' The country is matched on ComboBox1.Text, which must equal one of the strings added in
    ''' frmRadio_Load character for character, bracketed count included. Renaming a country means
    ''' editing both places. Each matching branch clears the station list before refilling it, so
    ''' switching countries never mixes stations. Text that matches no branch leaves the list
    ''' untouched. ListBox1 is Sorted, so the order of the Add calls below does not set the
    ''' displayed order.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        '///////  Ecuador  ////////////////////////////////////////////////////////////////////////////////////////////////////
        If ComboBox1.Text = "Ecuador [3]" Then
            ' Clearing first means the list holds only this country's stations; without it,
            ' entries from the previous country would remain.
            ListBox1.Items.Clear()
            ' The station names added here are the keys that ListBox1_SelectedIndexChanged
            ' compares with SelectedItem. A name spelled differently in the two places still shows
            ' in the list, but selecting it changes neither the player nor the labels.
            ListBox1.Items.Add("Radio La Luna")
            ListBox1.Items.Add("Radio Sucre")
            ' The number of Add calls in a branch and the number in the combo text are kept equal
            ' by hand only. Nothing in the code counts the entries, so here three calls must stay
            ' paired with the "[3]".
            ListBox1.Items.Add("Radio Colosal")
        End If
        '///////  Peru  ////////////////////////////////////////////////////////////////////////////////////////////////////
        If ComboBox1.Text = "Peru [2]" Then
            ' Clear empties only ListBox1. The player keeps its current stream and the four labels
            ' keep the previous country's station until a station from the new list is selected.
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Radio Libertad Mundo")
            ListBox1.Items.Add("Radio San Martin")
        End If
        '///////  España  ////////////////////////////////////////////////////////////////////////////////////////////////////
        If ComboBox1.Text = "España [33]" Then
            ' España adds 33 entries here, matching the "[33]" in frmRadio_Load.
            ListBox1.Items.Clear()
            ' The order of the calls in this block does not matter because ListBox1 is Sorted. A
            ' new station can be appended at the end of the block, provided the "[33]" in
            ' frmRadio_Load is raised at the same time.
            ListBox1.Items.Add("Kiss FM")
            ListBox1.Items.Add("Cadena Ser")
            ListBox1.Items.Add("Cadena Cope")
            ListBox1.Items.Add("Cadena 100")
            ListBox1.Items.Add("Radio Marca")
            ListBox1.Items.Add("M80")
            ListBox1.Items.Add("Maxima FM")
            ListBox1.Items.Add("OndaJerez Radio")
            ListBox1.Items.Add("Radio 1 RNE")
            ListBox1.Items.Add("Radio 4 RNE")
            ListBox1.Items.Add("Radio Exterior España")
            ListBox1.Items.Add("Radio 5 RNE Todo Noticias")
            ListBox1.Items.Add("RNE Clasica")
            ListBox1.Items.Add("Radio Galega")
            ListBox1.Items.Add("Europa FM")
            ListBox1.Items.Add("Formula Hit Bierzo")
            ListBox1.Items.Add("Sinfo Radio")
            ListBox1.Items.Add("Radio Tele Taxi")
            ListBox1.Items.Add("Fiesta FM")
            ListBox1.Items.Add("Punto Radio Gran Canaria")
            ListBox1.Items.Add("Radio Intereconomia")
            ' The accented letter is part of the key. The literal in ListBox1_SelectedIndexChanged
            ' has to use the same character, or the entry appears in the list but selecting it
            ' does nothing.
            ListBox1.Items.Add("Cadena Digital Málaga")
            ListBox1.Items.Add("Cancionero Radio")
            ListBox1.Items.Add("Radio Gospel España")
            ListBox1.Items.Add("Onda Madrid")
            ListBox1.Items.Add("Radio Nou Valencia")
            ListBox1.Items.Add("Evolution FM")
            ListBox1.Items.Add("Radio Ebro")
            ListBox1.Items.Add("Aragon Radio")
            ListBox1.Items.Add("Radio Lucena")
            ListBox1.Items.Add("Antena 6")
            ListBox1.Items.Add("Radio Salero")
            ListBox1.Items.Add("Radio Maria")
        End If

        ' Each country check is a separate If rather than ElseIf. The combo items are all
        ' different strings, so for any selection at most one comparison in this handler is true,
        ' and the order of the blocks has no effect.
        If ComboBox1.Text = "Alemania [7]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Bayern 1")
            ListBox1.Items.Add("Bayern 2")
            ListBox1.Items.Add("Radio 42")
            ListBox1.Items.Add("Cafe 80s")
            ListBox1.Items.Add("Hitwelle")
            ListBox1.Items.Add("Deluxe Radio")
            ListBox1.Items.Add("JAM FM")
        End If
        ' Every station string added in this handler, for every country, has one matching branch
        ' in ListBox1_SelectedIndexChanged. That pairing is kept only by the literals being
        ' identical in both handlers.
        If ComboBox1.Text = "Argentina [7]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Pop Radio")
            ListBox1.Items.Add("Radio Mitre")
            ListBox1.Items.Add("Los 40 Argentina")
            ListBox1.Items.Add("Radio Trans")
            ListBox1.Items.Add("La Red")
            ListBox1.Items.Add("AM La Marea")
            ListBox1.Items.Add("Radio Tandil")
        End If
        If ComboBox1.Text = "Australia [6]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Fox 101.9")
            ListBox1.Items.Add("DIG Jazz")
            ListBox1.Items.Add("Fresh FM")
            ListBox1.Items.Add("Triple J")
            ListBox1.Items.Add("Vega")
            ListBox1.Items.Add("Rhema FM")
        End If
        ' The combo text uses the Spanish country name. The station branches write the same name
        ' to lblPais without the count, so both spellings have to change together.
        If ComboBox1.Text = "Brasil [5]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("89 FM")
            ListBox1.Items.Add("Amazonas FM")
            ListBox1.Items.Add("Acre FM")
            ListBox1.Items.Add("Alegria FM")
            ListBox1.Items.Add("Super Jovem FM")
        End If
        ' Canada adds 14 entries here, matching the "[14]" in frmRadio_Load.
        If ComboBox1.Text = "Canada [14]" Then
            ListBox1.Items.Clear()
            ' The short uppercase call signs are compared character for character against the
            ' literals in ListBox1_SelectedIndexChanged. They have to stay identical there,
            ' including letter case.
            ListBox1.Items.Add("AM 530")
            ListBox1.Items.Add("BOB FM")
            ListBox1.Items.Add("CBC Radio")
            ListBox1.Items.Add("CFRH")
            ListBox1.Items.Add("CFUN")
            ListBox1.Items.Add("CHKF")
            ListBox1.Items.Add("The Lynx Retro 80s")
            ListBox1.Items.Add("CJYQ")
            ListBox1.Items.Add("CKDO")
            ListBox1.Items.Add("TEAM 990")
            ListBox1.Items.Add("CITI FM")
            ListBox1.Items.Add("CKIA FM")
            ListBox1.Items.Add("C-VUE FM")
            ListBox1.Items.Add("VOAR")
        End If
        ' Eight Add calls follow, matching the "[8]". The Chile branches in
        ' ListBox1_SelectedIndexChanged sit in two separate groups there, and together they cover
        ' all eight names.
        If ComboBox1.Text = "Chile [8]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Armonia")
            ListBox1.Items.Add("Digital FM")
            ListBox1.Items.Add("Rock & Pop")
            ListBox1.Items.Add("Besame")
            ListBox1.Items.Add("Radio Alborada")
            ListBox1.Items.Add("Radio Futuro")
            ListBox1.Items.Add("Radio BioBio")
            ListBox1.Items.Add("Radio Camila")
        End If
        If ComboBox1.Text = "Colombia [6]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("La X")
            ListBox1.Items.Add("Todelar Cadena Básica")
            ListBox1.Items.Add("La Z")
            ListBox1.Items.Add("Caracol Radio")
            ListBox1.Items.Add("W Radio")
            ListBox1.Items.Add("La Vallenata")
        End If
        If ComboBox1.Text = "Francia [6]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Contact FM")
            ListBox1.Items.Add("Europe 2")
            ListBox1.Items.Add("Happy FM")
            ListBox1.Items.Add("Mona FM")
            ListBox1.Items.Add("Top Music")
            ListBox1.Items.Add("Radio Classique")
        End If
        If ComboBox1.Text = "Holanda [7]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Spix FM")
            ' The numbered names in this block are generic. They stay distinct from the other
            ' countries' entries only because no other country adds exactly the same string, and
            ' the station handler depends on that.
            ListBox1.Items.Add("Radio 1")
            ListBox1.Items.Add("Radio 2")
            ListBox1.Items.Add("Radio 3FM")
            ListBox1.Items.Add("Radio 4")
            ListBox1.Items.Add("Radio 538")
            ListBox1.Items.Add("Juize FM")
        End If
        If ComboBox1.Text = "Italia [6]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Radio Capital")
            ListBox1.Items.Add("Radio Capri")
            ListBox1.Items.Add("Radio Italia")
            ListBox1.Items.Add("Radio Mambo")
            ListBox1.Items.Add("Disco Radio")
            ListBox1.Items.Add("Kiss Kiss Napoli")
        End If
        ' This country's two stations are handled by branches in two separate Japon groups in
        ' ListBox1_SelectedIndexChanged. Grouping there is cosmetic, so either branch can be moved
        ' without changing behaviour.
        If ComboBox1.Text = "Japon [2]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("FM 76.3")
            ListBox1.Items.Add("Style FM")
        End If
        ' As with Japon, the two Malta stations are matched in two different groups of
        ' ListBox1_SelectedIndexChanged, one near the top of that handler and one further down.
        If ComboBox1.Text = "Malta [2]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Power FM 90.4")
            ListBox1.Items.Add("Radju Luminaria")
        End If
        ' A country with a single station still clears the list first, so the entries from the
        ' previous country never stay next to the one new entry.
        If ComboBox1.Text = "Rep. Dominicana [1]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Voice of Life")
        End If
        If ComboBox1.Text = "S. Africa [2]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("702 Talk Radio")
            ListBox1.Items.Add("YFM")
        End If
        If ComboBox1.Text = "Senegal [1]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Xalima")
        End If
        ' Three Add calls follow, matching the "[3]"; their three branches in
        ' ListBox1_SelectedIndexChanged all write the same country literal to lblPais.
        If ComboBox1.Text = "Suiza [3]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Radio Eviva")
            ListBox1.Items.Add("One FM")
            ListBox1.Items.Add("Radio Argovia")
        End If
        If ComboBox1.Text = "UK [2]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("BBC 7")
            ListBox1.Items.Add("BBC Mundo")
        End If
        ' The station's branch in ListBox1_SelectedIndexChanged writes an empty homepage, so after
        ' it is selected, clicking lblURL does nothing.
        If ComboBox1.Text = "Uruguay [1]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Radio Cero")

        End If
        ' Four of these five stations write an empty string to lblURL in their branches, and only
        ' one gives a homepage. Genre and homepage are set independently in every branch.
        If ComboBox1.Text = "USA [5]" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("KJZZ")
            ListBox1.Items.Add("KOSI")
            ListBox1.Items.Add("TBO")
            ListBox1.Items.Add("WIOE")
            ListBox1.Items.Add("WNCB")
        End If
    End Sub

    ''' <summary>
    ''' Stations are matched only by display name, not by country, so every name must be unique
    ''' across all countries. "Radio 1" (Holanda) and "Radio 1 RNE" (España) are different strings
    ''' and do not collide. The Ifs are independent rather than ElseIf, so every comparison runs on
    ''' each selection, but with unique names at most one branch matches. A selected name with no
    ''' branch leaves the player and the labels on the previous station. Comparing SelectedItem, an
    ''' Object, with a String is late bound under Option Strict Off.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged


        'Ecuador
        If ListBox1.SelectedItem = "Radio Colosal" Then
            ' Each branch sets the stream first and then the four information labels. lblEmisora
            ' copies the list text rather than a separate literal, so the name shown always equals
            ' the list entry that matched.
            mpRadio.URL = "http://www.radiocolosal.com/listen/listen.asx"
            ' SelectedItem is an Object. Assigning it to a String property, like comparing it with
            ' a literal in each If, relies on Option Strict Off to convert it at run time.
            lblEmisora.Text = ListBox1.SelectedItem
            ' "-" stands for an unknown genre. Writing it replaces the previous station's genre,
            ' so the label does not keep a value that belongs to another station.
            lblGenero.Text = "-"
            ' lblPais is written as a literal in each branch rather than taken from ComboBox1. It
            ' therefore reads the plain country name without the bracketed count, and it does not
            ' change if the combo text is edited.
            lblPais.Text = "Ecuador"
            ' lblURL holds the station's homepage, which lblURL_Click opens. It is separate from
            ' the stream address handed to mpRadio.URL, and the two may point to different hosts.
            lblURL.Text = "http://www.radiocolosal.com/sitio"
        End If
        If ListBox1.SelectedItem = "Radio Sucre" Then
            ' Assigning URL makes the control open the new address. Whether playback starts at
            ' once depends on the control's autoStart setting, which nothing in this class
            ' changes, so Button1_Click is not needed to begin each station.
            mpRadio.URL = "http://realserver.puntonet.ec/sucre.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Noticias"
            lblPais.Text = "Ecuador"
            lblURL.Text = "http://www.radiosucre.com.ec"
        End If
        If ListBox1.SelectedItem = "Radio La Luna" Then
            mpRadio.URL = "http://www.interactive.net.ec/medios/rluna.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Ecuador"
            lblURL.Text = "http://www.radiolaluna.com"
        End If
        ' peru
        If ListBox1.SelectedItem = "Radio San Martin" Then
            ' Stream addresses in this handler come in several forms: playlist files such as .asx,
            ' .m3u or .wax, mms addresses, and bare HTTP streams with a port. Each is passed to
            ' mpRadio.URL as written, and the control resolves the form itself.
            mpRadio.URL = "http://rsanmartin.serveblog.net:8000/"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Peru"
            lblURL.Text = "http://www.radiosanmartintpp.com"
        End If
        If ListBox1.SelectedItem = "Radio Libertad Mundo" Then
            mpRadio.URL = "http://www.radiolibertadmundo.com/audio/radiolibertad.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Peru"
            lblURL.Text = "http://www.radiolibertadmundo.com"
        End If


        'Malta
        If ListBox1.SelectedItem = "Radju Luminaria" Then
            mpRadio.URL = "mms://217.145.4.13/Radjuluminaria"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Malta"
            lblURL.Text = "http://www.radjuluminaria.com"
        End If

        'Japon
        If ListBox1.SelectedItem = "Style FM" Then
            ' The country comments only group the branches. Italia, Holanda, Francia, España,
            ' Colombia, Chile, Brasil, Australia, Argentina, Alemania, Malta and Japon each appear
            ' in two groups, which does no harm because every If is tested on its own.
            mpRadio.URL = "http://210.169.226.121/live"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Japon"
            lblURL.Text = "http://www.768.jp"
        End If

        'Italia
        If ListBox1.SelectedItem = "Kiss Kiss Napoli" Then
            mpRadio.URL = "http://www.kisskissnapoli.it/radiokkna.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Italia"
            lblURL.Text = "http://www.kisskissnapoli.it"
        End If
        If ListBox1.SelectedItem = "Disco Radio" Then
            mpRadio.URL = "http://discoradio.fabbricadigitale.it/asx/discoradio.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Italia"
            lblURL.Text = "http://www.discoradio.it"
        End If
        If ListBox1.SelectedItem = "Radio Mambo" Then
            mpRadio.URL = "mms://212.72.165.28/mambo"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Italia"
            lblURL.Text = "http://www.radio-mambo.com"
        End If

        'Holanda
        If ListBox1.SelectedItem = "Juize FM" Then
            ' The address ends in .asp rather than a media extension. No code in this class checks
            ' extensions, so the control is given whatever the branch holds.
            mpRadio.URL = "http://www.garnierstreamingmedia.com/asx/juizefm_medium.asp"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.juize.fm/juizefm/home.jsp"
        End If
        If ListBox1.SelectedItem = "Radio 538" Then
            mpRadio.URL = "http://www.garnierstreamingmedia.com/asx/radio538.asp"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.radio538.nl"
        End If

        'Francia
        If ListBox1.SelectedItem = "Radio Classique" Then
            mpRadio.URL = "http://players.creacast.com/creacast/classique/playlist.m3u"

            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Francia"
            lblURL.Text = "http://www.radioclassique.fr"
        End If

        'España
        If ListBox1.SelectedItem = "Radio Maria" Then
            ' España stations are split between this group and one near the end of the handler.
            ' The 19 branches here and the 14 there give the 33 that match the 33 entries added
            ' for España.
            mpRadio.URL = "http://www.radiomaria.org/media/spain.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Religiosa"
            lblPais.Text = "España"
            lblURL.Text = "http://www.radiomaria.es"
        End If
        If ListBox1.SelectedItem = "Radio Salero" Then
            ' The stream here and the homepage below are unrelated hosts. Changing one does not
            ' require changing the other, but both belong to this single branch.
            mpRadio.URL = "mms://win90va.audiovideoweb.com/va90winlive2003"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.saleroradio.com/radio.html"
        End If
        If ListBox1.SelectedItem = "Antena 6" Then
            mpRadio.URL = "http://www.antena6.com/antena6_adsl.m3u"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            lblURL.Text = "http://www.antena6.com"
        End If
        If ListBox1.SelectedItem = "Radio Lucena" Then
            mpRadio.URL = "http://80.231.169.170:8022/live"
            lblEmisora.Text = ListBox1.SelectedItem
            ' "General" is one of a small set of genre words used across the branches, together
            ' with "Musical", "Noticias", "Religiosa", "Deportiva" and "-". The label shows any
            ' string, so the set is a convention and is not checked.
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.radiolucena.com"
        End If
        If ListBox1.SelectedItem = "Aragon Radio" Then
            mpRadio.URL = "mms://217.75.226.246/cartv_radio"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.aragonradio.es"
        End If
        If ListBox1.SelectedItem = "Radio Ebro" Then
            mpRadio.URL = "http://albeniz.serveisweb.com/RE067"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.radioebro.es"
        End If
        If ListBox1.SelectedItem = "Evolution FM" Then
            mpRadio.URL = "http://pointers.audiovideoweb.com/asxfiles-live/il81winlive2063.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            lblURL.Text = "http://www.evolutionfm.net"
        End If
        If ListBox1.SelectedItem = "Radio Nou Valencia" Then
            mpRadio.URL = "http://www.canalgv.com/canalgv/resources/asx_enlaces_externos/radionou_radio9v.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.radionou.com/principal.asp"
        End If
        If ListBox1.SelectedItem = "Onda Madrid" Then
            ' The address is copied into URL unchanged, colon and number included. A change of
            ' stream for this station is an edit to this literal only.
            mpRadio.URL = "http://mfile.akamai.com/19049/live/reflector:42498.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.telemadrid.es/ondamadrid/portada.pag"
        End If
        If ListBox1.SelectedItem = "Radio Gospel España" Then
            mpRadio.URL = "mms://66.186.62.99/radiogospel"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            lblURL.Text = "http://www.gmcmedia.com"
        End If
        If ListBox1.SelectedItem = "Cancionero Radio" Then
            mpRadio.URL = "http://80.231.170.194:8032/live740"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.cancionero.es"
        End If
        If ListBox1.SelectedItem = "Cadena Digital Málaga" Then
            mpRadio.URL = "http://www.stream24.org/listento/r2436.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            lblURL.Text = "http://www.cadenadigital.com"
        End If
        If ListBox1.SelectedItem = "Radio Intereconomia" Then
            mpRadio.URL = "mms://stream2.terra.es/wm2live3"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Economía"
            lblPais.Text = "España"
            lblURL.Text = "http://www.intereconomia.com"
        End If
        If ListBox1.SelectedItem = "Punto Radio Gran Canaria" Then
            mpRadio.URL = "mms://albeniz.serveisweb.com/PR099"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.radiolaspalmas.com/index2.htm"
        End If
        If ListBox1.SelectedItem = "Fiesta FM" Then
            mpRadio.URL = "http://albeniz.serveisweb.com/FF001"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            lblURL.Text = "http://www.fiestafm.net/index2.htm"
        End If
        If ListBox1.SelectedItem = "Radio Tele Taxi" Then
            mpRadio.URL = "mms://213.151.102.115/radioteletaxi"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            lblURL.Text = "http://www.radioteletaxi.fm"
        End If
        If ListBox1.SelectedItem = "Sinfo Radio" Then
            mpRadio.URL = "http://www.los40.com/player/sinforadio/Sinforadio-TIC.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.sinforadio.com"
        End If
        If ListBox1.SelectedItem = "Formula Hit Bierzo" Then
            mpRadio.URL = "http://formulahitbierzo.emisionlocal.com:8000/formulahitbierzo.m3u"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "España"
            ' A homepage may include a path and a trailing slash. lblURL_Click passes the text
            ' unchanged, so whatever is written here is what gets opened.
            lblURL.Text = "http://www.formulahitbierzo.com/web/"
        End If
        If ListBox1.SelectedItem = "Europa FM" Then
            mpRadio.URL = "mms://a958.l507241185.c5072.l.lm.akamaistream.net/D/958/5072/v0001/reflector:41185"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.europafm.com"
        End If
        'Colombia
        If ListBox1.SelectedItem = "La Vallenata" Then
            mpRadio.URL = "http://audio.grupolatinoderadio.com/CO_VALLE.ASX"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Colombia"
            lblURL.Text = "http://www.lavallenata.com"
        End If
        If ListBox1.SelectedItem = "W Radio" Then
            ' The query string is part of the stream address and is passed through unchanged.
            ' Several stations in this handler use the same address pattern and differ only in
            ' that parameter's value.
            mpRadio.URL = "http://audio.grupolatinoderadio.com/envivo.ASX?emi=COWRADIO"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Colombia"
            lblURL.Text = "http://wradio.com.co"
        End If
        If ListBox1.SelectedItem = "Caracol Radio" Then
            mpRadio.URL = "http://audio2.grupolatinoderadio.com/envivo.ASX?EMI=COCARCOL"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Colombia"
            lblURL.Text = "http://www.caracol.com.co"
        End If
        'Chile
        If ListBox1.SelectedItem = "Radio Camila" Then
            mpRadio.URL = "http://www.radiocamila.cl/player/radiocamila.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.radiocamila.cl"
        End If
        'Brasil
        If ListBox1.SelectedItem = "Super Jovem FM" Then
            ' Some mms addresses carry a host and port with no path. The control receives them
            ' exactly as written, the same as any other form.
            mpRadio.URL = "mms://200.203.244.178:8282"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Brasil"
            lblURL.Text = "http://www.superjovem.seleski.com.br/home.asp"
        End If
        If ListBox1.SelectedItem = "Alegria FM" Then
            mpRadio.URL = "http://stream.masterwebbrasil.com/alegria/aovivo64.wmx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Brasil"
            lblURL.Text = "http://www.radioalegria.com.br"
        End If
        'Australia
        If ListBox1.SelectedItem = "Rhema FM" Then
            mpRadio.URL = "http://streaming.powerserve.com.au:8000/rhemafm.m3u"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Australia"
            lblURL.Text = "http://www.rhemafm.org.au"
        End If
        'Argentina
        If ListBox1.SelectedItem = "Radio Tandil" Then
            mpRadio.URL = "http://radiotandil.dyndns.org/radio"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://radiotandil.netherworld.com.ar"
        End If
        If ListBox1.SelectedItem = "AM La Marea" Then
            mpRadio.URL = "mms://streaming.patan.com.ar/amlamarea"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://www.fmlaisla.com.ar"
        End If
        If ListBox1.SelectedItem = "La Red" Then
            mpRadio.URL = "mms://lared.wms.sinectis.com.ar/laredam910"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://www.uol.com.ar/lared/web/index.htm"
        End If
        'Alemania
        If ListBox1.SelectedItem = "JAM FM" Then
            mpRadio.URL = "http://www.jamfm.de/listen/listenisdn.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.jamfm.de"
        End If
        'USA
        If ListBox1.SelectedItem = "WNCB" Then
            mpRadio.URL = "http://www.streamaudio.com/stations/asx/wncb_fm.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "USA"
            ' An empty homepage is allowed for stations without one. lblURL_Click checks for ""
            ' and does nothing, so the link label stays inert for this station.
            lblURL.Text = ""
        End If
        ' This branch gives a genre but no homepage. Genre and homepage are independent fields, so
        ' a station can have either without the other.
        If ListBox1.SelectedItem = "WIOE" Then
            mpRadio.URL = "mms://216.241.133.194:8080/Oldies"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "USA"
            lblURL.Text = ""
        End If
        If ListBox1.SelectedItem = "TBO" Then
            mpRadio.URL = "http://www.msnbc.com/news/asx/audio/28/MSNBC_ie5radio.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "USA"
            lblURL.Text = ""
        End If
        If ListBox1.SelectedItem = "KOSI" Then
            mpRadio.URL = "mms://wmc1.liquidviewer.net/KOSI"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "USA"
            lblURL.Text = ""
        End If
        If ListBox1.SelectedItem = "KJZZ" Then
            mpRadio.URL = "http://kjzz.org/livestream/connect.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Noticias"
            lblPais.Text = "USA"
            lblURL.Text = "http://kjzz.org"
        End If

        'Uruguay
        If ListBox1.SelectedItem = "Radio Cero" Then
            mpRadio.URL = "mms://radio.audio-server.com/radiocero"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Uruguay"
            ' An empty homepage keeps lblURL_Click from doing anything, because its check skips
            ' "". The label then shows no text but still takes clicks.
            lblURL.Text = ""
        End If

        'UK
        If ListBox1.SelectedItem = "BBC Mundo" Then
            ' The two UK branches each set a full homepage path rather than a bare host. lblURL
            ' shows the whole string, so long paths appear in full on the form.
            mpRadio.URL = "http://www.bbc.co.uk/spanish/meta/tx/nb/spanish_live_au_nb.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Noticias"
            lblPais.Text = "UK"
            lblURL.Text = "http://news.bbc.co.uk/hi/spanish/news/"
        End If
        If ListBox1.SelectedItem = "BBC 7" Then
            mpRadio.URL = "http://www.bbc.co.uk/bbc7/realplayer/bbc7.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "UK"
            lblURL.Text = "http://www.bbc.co.uk/bbc7/index.shtml?logo"
        End If

        'Suiza
        If ListBox1.SelectedItem = "Radio Argovia" Then
            mpRadio.URL = "http://argovia.stream.green.ch/argovia.wax"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Suiza"
            lblURL.Text = "http://www.radioargovia.ch"
        End If
        If ListBox1.SelectedItem = "One FM" Then
            mpRadio.URL = "http://www.onefm.ch/onefmlive/windows_media/onefm-high.php"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Suiza"
            lblURL.Text = "http://www.onefm.ch"
        End If
        If ListBox1.SelectedItem = "Radio Eviva" Then
            mpRadio.URL = "http://asx.skypro.ch/radio/internet-64/radioeviva.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Suiza"
            lblURL.Text = "http://www.eviva.ch"
        End If
        'Senegal
        If ListBox1.SelectedItem = "Xalima" Then
            mpRadio.URL = "http://xalima.com/medias/radios/radioxalima.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Senegal"
            lblURL.Text = "http://www.xalima.com"
        End If
        'S. Africa
        If ListBox1.SelectedItem = "YFM" Then
            mpRadio.URL = "http://www.antfarm.co.za/clients/yfm/asxGenPop.asp"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "S. Africa"
            lblURL.Text = "http://www.yfm.co.za"
        End If
        If ListBox1.SelectedItem = "702 Talk Radio" Then
            mpRadio.URL = "http://www.antfarm.co.za/clients/702/piggspeak/asxGenPop.asp"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "S. Africa"
            lblURL.Text = "http://www.702.co.za"
        End If
        'Rep. Dominicana
        If ListBox1.SelectedItem = "Voice of Life" Then
            mpRadio.URL = "http://media.cwdom.dm/vol"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Religiosa"
            lblPais.Text = "Rep. Dominicana"
            lblURL.Text = "http://www.voiceoflife.com"
        End If
        'Malta
        If ListBox1.SelectedItem = "Power FM 90.4" Then
            mpRadio.URL = "http://winmedia.di-ve.com/powerFM"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Malta"
            lblURL.Text = "http://www.powerfm904.com"
        End If
        'Japon
        If ListBox1.SelectedItem = "FM 76.3" Then
            mpRadio.URL = "http://www.763.fm/FM763.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Japon"
            lblURL.Text = "http://www.763.fm"
        End If
        'Italia
        If ListBox1.SelectedItem = "Radio Italia" Then
            mpRadio.URL = "mms://radioitalia.wm.p1.str3.com/rditalia"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Italia"
            lblURL.Text = "http://www.radioitalia.it"
        End If
        If ListBox1.SelectedItem = "Radio Capri" Then
            mpRadio.URL = "http://www.radiocapri.it/caprilive.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Italia"
            lblURL.Text = "http://www.radiocapri.it"
        End If
        If ListBox1.SelectedItem = "Radio Capital" Then
            mpRadio.URL = "http://live.mediaserver.kataweb.it/capital"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Italia"
            lblURL.Text = "http://capital.repubblica.it/capital/home"
        End If
        'Holanda
        If ListBox1.SelectedItem = "Radio 4" Then
            ' Four Holanda branches write the same homepage. lblURL can hold one address for
            ' several stations, because only the stream address tells them apart.
            mpRadio.URL = "http://www.omroep.nl/radio4/live20.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.omroep.nl"
        End If
        If ListBox1.SelectedItem = "Radio 3FM" Then
            mpRadio.URL = "http://www.omroep.nl/radio3/live20.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.omroep.nl"
        End If
        If ListBox1.SelectedItem = "Radio 2" Then
            mpRadio.URL = "http://www.omroep.nl/radio2/live20.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.omroep.nl"
        End If
        If ListBox1.SelectedItem = "Radio 1" Then
            mpRadio.URL = "http://www.omroep.nl/radio1/live20.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.omroep.nl"
        End If
        If ListBox1.SelectedItem = "Spix FM" Then
            ' As in every branch here, the stream is set before the labels. If the URL assignment
            ' threw, the labels would still show the previous station.
            mpRadio.URL = "http://exercitum1.dahstream.nl/wma8012.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Holanda"
            lblURL.Text = "http://www.spixfm.nl"
        End If
        'Francia
        If ListBox1.SelectedItem = "Top Music" Then
            mpRadio.URL = "http://www.tv-radio.com/station/top_music/top_music-20k.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Top 40"
            lblPais.Text = "Francia"
            lblURL.Text = "http://www.topmusic.fr"
        End If
        If ListBox1.SelectedItem = "Mona FM" Then
            mpRadio.URL = "http://www.monafm.com/inc/player/mona128k.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Francia"
            lblURL.Text = "http://www.monafm.fr"
        End If
        If ListBox1.SelectedItem = "Happy FM" Then
            mpRadio.URL = "http://www.happyfm.com/happy.wax"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Francia"
            lblURL.Text = "http://www.happyfm.com"
        End If
        If ListBox1.SelectedItem = "Europe 2" Then
            mpRadio.URL = "http://www.tv-radio.com/station/europe_2/europe_2-20k.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Francia"
            lblURL.Text = "http://www.europe2.fr"
        End If
        If ListBox1.SelectedItem = "Contact FM" Then
            ' A bare host and port with a path, with no playlist file. The control connects to it
            ' directly once the URL is assigned.
            mpRadio.URL = "http://213.186.39.130:8000/live64"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Francia"
            lblURL.Text = "http://www.contactmusic.fr"
        End If
        'Colombia
        If ListBox1.SelectedItem = "La Z" Then
            mpRadio.URL = "mms://win41nj.audiovideoweb.com/njwinlive7539"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Colombia"
            lblURL.Text = "http://www.laz92.com"
        End If
        If ListBox1.SelectedItem = "Todelar Cadena Básica" Then
            mpRadio.URL = "mms://win45nj.audiovideoweb.com/nj45winlive9719"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Colombia"
            lblURL.Text = "http://www.todelar.com"
        End If
        If ListBox1.SelectedItem = "La X" Then
            mpRadio.URL = "mms://win41nj.audiovideoweb.com/njwinlive7540"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Colombia"
            lblURL.Text = "http://www.lax1039.com"
        End If
        'Chile
        If ListBox1.SelectedItem = "Radio BioBio" Then
            mpRadio.URL = "http://radios.laradio.cl:8002"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.radiobiobio.cl"
        End If
        If ListBox1.SelectedItem = "Radio Futuro" Then
            mpRadio.URL = "http://www.futuro.cl/player/futuro_cl.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.futuro.cl"
        End If
        If ListBox1.SelectedItem = "Radio Alborada" Then
            mpRadio.URL = "http://200.72.134.198:8000/alborada"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.radioalborada.cl"
        End If
        If ListBox1.SelectedItem = "Besame" Then
            mpRadio.URL = "http://audio.grupolatinoderadio.com/envivo.ASX?EMI=CLBESAME"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.besame.cl"
        End If
        If ListBox1.SelectedItem = "Rock & Pop" Then
            mpRadio.URL = "http://www.rockandpop.cl/player/rockandpop_cl.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.rockandpop.cl"
        End If
        If ListBox1.SelectedItem = "Digital FM" Then
            mpRadio.URL = "mms://RUTASFM.mercurio.cl/lowstreaminternet2004"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.digitalfm.cl"
        End If
        If ListBox1.SelectedItem = "Armonia" Then
            mpRadio.URL = "http://www.armonia.cl/armonia3.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Religiosa"
            lblPais.Text = "Chile"
            lblURL.Text = "http://www.armonia.cl"
        End If
        'Canada
        If ListBox1.SelectedItem = "VOAR" Then
            mpRadio.URL = "http://www.voar.org/voar.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Religiosa"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.voar.org"
        End If
        If ListBox1.SelectedItem = "C-VUE FM" Then
            mpRadio.URL = "http://wma.str3am.com/CVUE-FM"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.civu.net"
        End If
        If ListBox1.SelectedItem = "CKIA FM" Then
            mpRadio.URL = "http://stream.megaquebec.net/ckia.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.meduse.org/ckiafm"
        End If

        If ListBox1.SelectedItem = "CITI FM" Then
            mpRadio.URL = "http://38.99.208.186/citi"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.92citifm.ca/homepage/homepage_template.jsp"
        End If
        If ListBox1.SelectedItem = "TEAM 990" Then
            mpRadio.URL = "http://www.team990.com/team990.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Deportiva"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.team990.com"
        End If
        If ListBox1.SelectedItem = "CKDO" Then
            mpRadio.URL = "http://www.ckdo.ca/RA/ckdo.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.ckdo.ca"
        End If
        If ListBox1.SelectedItem = "CJYQ" Then
            mpRadio.URL = "http://www.comfm.com/php/radio/live.php?id=24471"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Canada"
            ' The address points at a script with a query id, and this station has no homepage, so
            ' lblURL is emptied and clicking it does nothing.
            lblURL.Text = ""
        End If
        If ListBox1.SelectedItem = "The Lynx Retro 80s" Then
            mpRadio.URL = "http://lowband.lynxradionetwork.com:9002"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.lynxradionetwork.com"
        End If
        If ListBox1.SelectedItem = "CHKF" Then
            mpRadio.URL = "http://www.fm947.com/live.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.fm947.com/en/index.php"
        End If
        If ListBox1.SelectedItem = "CFUN" Then
            mpRadio.URL = "http://66.79.232.179/cfun/LAWLcfun_live.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.cfun.com"
        End If
        If ListBox1.SelectedItem = "CFRH" Then
            ' The address names only a host and port. As with every other branch, the string goes
            ' to the control unchanged and nothing here validates it.
            mpRadio.URL = "mms://207.164.80.79:1755"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.cfrh.ca"
        End If

        If ListBox1.SelectedItem = "CBC Radio" Then
            mpRadio.URL = "http://origin.www.cbc.ca/mrl2/livemedia/cbcr1-edmonton.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Noticias"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.cbc.ca"
        End If
        If ListBox1.SelectedItem = "BOB FM" Then
            mpRadio.URL = "http://ram.canadacast.ca/asxgen/chum/bob.wmv"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.939bobfm.com"
        End If
        If ListBox1.SelectedItem = "AM 530" Then
            mpRadio.URL = "http://www.am530.ca/am530.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Multicultural"
            lblPais.Text = "Canada"
            lblURL.Text = "http://www.am530.ca"
        End If
        'Brasil
        If ListBox1.SelectedItem = "Acre FM" Then
            mpRadio.URL = "http://portalamazonia.globo.com/aovivo/acrefm.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Brasil"
            lblURL.Text = "http://portalamazonia.globo.com/acrefm"
        End If
        If ListBox1.SelectedItem = "Amazonas FM" Then
            mpRadio.URL = "http://portalamazonia.globo.com/amazonasfm/aovivo/amazonasfm.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Brasil"
            lblURL.Text = "http://portalamazonia.globo.com"
        End If
        If ListBox1.SelectedItem = "89 FM" Then
            mpRadio.URL = "http://www.89fm.com.br/aovivo/aovivo.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Brasil"
            lblURL.Text = "http://www.89fm.com.br"
        End If
        'Australia
        If ListBox1.SelectedItem = "Vega" Then
            mpRadio.URL = "http://www.1096qw.com/asx/Vega953-DMG.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Australia"
            lblURL.Text = "http://www.vega953.com.au/home/home.html"
        End If
        If ListBox1.SelectedItem = "Triple J" Then
            mpRadio.URL = "http://www.abc.net.au/streaming/triplej.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Australia"
            lblURL.Text = "http://www.abc.net.au/triplej/listen/default.htm"
        End If
        If ListBox1.SelectedItem = "Fresh FM" Then
            mpRadio.URL = "http://streamlq.adam.com.au:8000/FreshFM.m3u"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Australia"
            lblURL.Text = "http://www.freshfm.com.au"
        End If
        If ListBox1.SelectedItem = "DIG Jazz" Then
            mpRadio.URL = "http://www.abc.net.au/streaming/digjazz.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Australia"
            lblURL.Text = "http://www.abc.net.au/dig/jazz/default.htm"
        End If
        If ListBox1.SelectedItem = "Fox 101.9" Then
            ' The address has no file extension at all. The branch treats it like any other stream
            ' string.
            mpRadio.URL = "http://www.fox.com.au/listen/listen_live"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Australia"
            lblURL.Text = "http://www.fox.com.au"
        End If
        'Argentina
        If ListBox1.SelectedItem = "Radio Trans" Then
            mpRadio.URL = "http://www.canaltrans.com/ASX/encaso.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://www.canaltrans.com"
        End If
        If ListBox1.SelectedItem = "Los 40 Argentina" Then
            mpRadio.URL = "http://audio.grupolatinoderadio.com/envivo.asx?EMI=AR40P"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://los40principales.com.ar"
        End If
        If ListBox1.SelectedItem = "Radio Mitre" Then
            mpRadio.URL = "mms://wmedia02.uigc.net/mitrevivo"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://www.radiomitre.com.ar"
        End If
        If ListBox1.SelectedItem = "Pop Radio" Then
            mpRadio.URL = "http://pop.telecomdatacenter.com.ar/pop"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Argentina"
            lblURL.Text = "http://www.popradio1015.com.ar/"
        End If

        'Alemania
        If ListBox1.SelectedItem = "Deluxe Radio" Then
            mpRadio.URL = "http://www.tv1.de/cms/_v/radio_deluxe.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.radiodeluxe.de"
        End If
        If ListBox1.SelectedItem = "Hitwelle" Then
            mpRadio.URL = "mms://stream.hitwelle.de/hitwelle"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.hitwelle.de"
        End If
        If ListBox1.SelectedItem = "Cafe 80s" Then
            mpRadio.URL = "http://www.el-hombre-fm.de/winmedia.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.el-hombre-fm.de"
        End If
        If ListBox1.SelectedItem = "Radio 42" Then
            mpRadio.URL = "http://www.radio42.com/playMiFi.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.radio42.com"
        End If
        If ListBox1.SelectedItem = "Bayern 2" Then
            mpRadio.URL = "http://www.br-online.de/streaming/bayern2radio/bayern2radio_m20_red.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.br-online.de"
        End If
        If ListBox1.SelectedItem = "Bayern 1" Then
            mpRadio.URL = "http://www.br-online.de/streaming/bayern1/bayern1_m20_red.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "-"
            lblPais.Text = "Alemania"
            lblURL.Text = "http://www.br-online.de"
        End If

        'España
        If ListBox1.SelectedItem = "Radio Galega" Then
            ' This is the second España group. With the first group, near the top of the handler,
            ' it gives the 33 branches that match the 33 España entries.
            mpRadio.URL = "http://www.crtvg.es/asfroot/rtg.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Autonómica"
            lblPais.Text = "España"
            lblURL.Text = "http://www.crtvg.es"
        End If

        If ListBox1.SelectedItem = "RNE Clasica" Then
            mpRadio.URL = "http://www.rtve.es/rne/audio/RNEclasica.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.rtve.es"
        End If
        ' The long display name is compared in full; shorter names that begin the same way, such
        ' as the other numbered entries, do not match this branch.
        If ListBox1.SelectedItem = "Radio 5 RNE Todo Noticias" Then
            mpRadio.URL = "http://www.rtve.es/rne/audio/RNE5.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Noticias"
            lblPais.Text = "España"
            lblURL.Text = "http://www.rtve.es"
        End If
        If ListBox1.SelectedItem = "Radio Exterior España" Then
            mpRadio.URL = "http://www.rtve.es/rne/audio/reelive.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.rtve.es"
        End If
        If ListBox1.SelectedItem = "Radio 4 RNE" Then
            mpRadio.URL = "http://www.rtve.es/rne/audio/RNE4.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.rtve.es"
        End If
        If ListBox1.SelectedItem = "Radio 1 RNE" Then
            mpRadio.URL = "http://www.rtve.es/rne/audio/r1live.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.rtve.es"
        End If

        If ListBox1.SelectedItem = "OndaJerez Radio" Then
            mpRadio.URL = "mms://62.43.246.14/OndajerezRadio"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.ondajerez.com"
        End If
        If ListBox1.SelectedItem = "Maxima FM" Then
            mpRadio.URL = "http://www.los40.com/nuevo_player/maxima.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.maxima.fm"
        End If
        If ListBox1.SelectedItem = "M80" Then
            mpRadio.URL = "http://www.los40.com/nuevo_player/m80.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.m80radio.com"
        End If

        ' The literals in a branch do not depend on the combo text. A station could be listed
        ' under another country in ComboBox1_SelectedIndexChanged without this branch changing,
        ' except that lblPais would still show the country written here.
        If ListBox1.SelectedItem = "Kiss FM" Then
            mpRadio.URL = "http://66.70.28.122/asxfiles-live/ny60winlive7001.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.kissfm.es/web/home.asp"
        End If

        If ListBox1.SelectedItem = "Cadena Ser" Then
            mpRadio.URL = "http://www.cadenaser.com/player/SER-TIC.asx"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.cadenaser.com"
        End If
        If ListBox1.SelectedItem = "Cadena Cope" Then
            mpRadio.URL = "mms://live.cope.edgestreams.net/reflector:34744"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "General"
            lblPais.Text = "España"
            lblURL.Text = "http://www.cope.es"
        End If
        If ListBox1.SelectedItem = "Cadena 100" Then
            mpRadio.URL = "mms://live.c100.edgestreams.net/reflector:34743"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Musical"
            lblPais.Text = "España"
            lblURL.Text = "http://www.cadena100.es"
        End If
        ' This is the last branch. When SelectedItem matches nothing, including when it is
        ' Nothing, every comparison above is false, and the handler ends without touching the
        ' player or the labels.
        If ListBox1.SelectedItem = "Radio Marca" Then
            mpRadio.URL = "mms://wmedia.recoletos.es/radiomarca"
            lblEmisora.Text = ListBox1.SelectedItem
            lblGenero.Text = "Deportiva"
            lblPais.Text = "España"
            lblURL.Text = "http://www.marca.es"
        End If


    End Sub

    ''' <summary>
    ''' The text opened is whatever the last matched station branch wrote to lblURL, or the label's
    ''' initial text if no station has been picked yet.
    ''' </summary>
    Private Sub lblURL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblURL.Click
        ' Only non-empty text is launched. Stations with no homepage set lblURL.Text to "", and
        ' the designer's hand cursor still shows over the empty label. launchURL asks the player
        ' control to open the address in the default browser.
        If lblURL.Text <> "" Then
            mpRadio.launchURL(lblURL.Text)
        End If
    End Sub

    Private Sub mpRadio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpRadio.Enter

    End Sub

    ''' <summary>
    ''' e carries the new open state but is not read. The label is refreshed on every transition,
    ''' whichever state is reached.
    ''' </summary>
    Private Sub mpRadio_OpenStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_OpenStateChangeEvent) Handles mpRadio.OpenStateChange
        ' This runs on every open-state transition, so lblClip follows the current media name
        ' while the player opens a newly assigned URL.
        lblClip.Text = mpRadio.currentMedia.name
    End Sub

    ''' <summary>
    ''' StatusChange and Buffering together drive lblMP. The control's status text is written here,
    ''' and between a Buffering event and the next status change, timBuffer_Tick writes the
    ''' percentage instead.
    ''' </summary>
    Private Sub mpRadio_StatusChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles mpRadio.StatusChange
        ' status is the control's own readable description of its state. It replaces whatever
        ' lblMP showed, including a percentage or the "Detenido" set by Button2_Click.
        lblMP.Text = mpRadio.status
        ' Stopping the timer here keeps the next tick from overwriting the status text just
        ' written. Only the Buffering event turns the timer on again.
        timBuffer.Enabled = False
    End Sub

    ''' <summary>
    ''' e is not read, so the timer is switched on whenever the event fires, whether buffering is
    ''' starting or ending. Only the next status change switches it off again.
    ''' </summary>
    Private Sub mpRadio_Buffering(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_BufferingEvent) Handles mpRadio.Buffering
        ' Buffering turns the progress timer on, and mpRadio_StatusChange turns it off. So the
        ' timer runs only from a Buffering event to the next status change. While it runs, every
        ' tick overwrites lblMP with the percentage, and the status text stays hidden until the
        ' timer stops.
        timBuffer.Enabled = True
    End Sub

    Private Sub timBuffer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timBuffer.Tick
        ' bufferingProgress is a percentage from 0 to 100, so at 45 the label reads "Cargando el
        ' Buffer: 45 %". The designer sets a 10 ms interval, so the value is read far more often
        ' than it changes. Button2_Click rebuilds this exact text to tell whether buffering is
        ' still on screen, so keep the two formats in step.
        lblMP.Text = "Cargando el Buffer: " & mpRadio.network.bufferingProgress & " %"
    End Sub

    ''' <summary>
    ''' Before any station is selected, play acts on whatever URL the control started with, because
    ''' no code in this class sets URL before then.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Play and stop act on the URL last set by ListBox1_SelectedIndexChanged.
        mpRadio.Ctlcontrols.play()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Stop comes first; the label check below reads the buffering progress after the stop.
        mpRadio.Ctlcontrols.stop()
        ' The label is changed to "Detenido" only if it still holds the buffering message built
        ' from the progress value read now, after stop(). The string is rebuilt with the same
        ' "Cargando el Buffer: " prefix and " %" suffix that timBuffer_Tick writes, so the two
        ' formats must stay identical. If the last tick showed a different percentage, or
        ' StatusChange has already replaced the text, this handler leaves the label and the timer
        ' as they are.
        If lblMP.Text = "Cargando el Buffer: " & mpRadio.network.bufferingProgress & " %" Then
            ' The timer is stopped before the text is written. Otherwise the next tick, only
            ' milliseconds away, would replace "Detenido" with a percentage again.
            timBuffer.Enabled = False
            ' "Detenido" stays in lblMP until the next StatusChange writes the control's status,
            ' or a later Buffering event restarts the timer.
            lblMP.Text = "Detenido"
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Scroll fires only when the user moves the slider, not when frmRadio_Load sets Value, so
        ' loading the form does not write the volume back. The slider and the player share the 0
        ' to 100 scale, so slider position 65 sets volume 65 with no scaling. The box shows the
        ' value read back from the player, not the slider's own value.
        mpRadio.settings.volume = TrackBar1.Value
        lblVolumen.Text = mpRadio.settings.volume
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The mute state is kept in lblMute.Visible and is not read from the player. The label
        ' starts hidden in the designer, so the first click mutes. Each branch changes the
        ' player's mute flag and the label together, which keeps them in step.
        If lblMute.Visible = False Then
            ' Muting leaves settings.volume unchanged. Unmuting therefore returns to the level
            ' last set through the slider, and lblVolumen keeps showing that level while muted.
            mpRadio.settings.mute = True
            lblMute.Visible = True
        Else
            ' This branch reverses the one above. Because the player's mute flag is never read
            ' back, the label's visibility is the only record of which branch runs next.
            mpRadio.settings.mute = False
            lblMute.Visible = False
        End If
    End Sub
End Class
