''' <summary>
''' A registration dialog. The serial typed in TextBox1 is checked by Button1 against a fixed set of
''' string literals. On a match, the contents of txtRegistro are written as plain Unicode text to
''' control.html under recursos/ayuda in the current directory, a confirmation is shown, and the
''' dialog closes. On no match, an error message appears and the dialog stays open for another try.
''' Button2 closes the dialog without registering. The Closing handler runs after every close,
''' including a successful registration, and opens a new Form1, so the user always ends up back on
''' that form.
''' </summary>
Public Class frmRegistrar

    ''' <summary>
    ''' InitializeComponent creates TextBox1, txtRegistro and both buttons, and wires their Handles
    ''' clauses. The click handlers below read these controls, so the call has to stay in the
    ''' constructor before the form can be shown.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '
        'Requerido para admitir el Diseñador de Windows Forms
        '
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Cancel path: it closes without touching control.html, so nothing is registered. Close still
    ''' raises Closing, and that handler brings Form1 back.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every close of this dialog, whether it comes from Button2, the window's close box,
    ''' or Me.Close() after a valid serial. Each call builds a fresh Form1 instead of reusing an
    ''' existing one, so every close of this dialog opens one more Form1. The CancelEventArgs is
    ''' never changed, so closing is never cancelled here.
    ''' </summary>
    Private Sub frmRegistrar_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim f As New Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' Validation compares the whole text of TextBox1 with each literal in turn and stops at the
    ''' first equal one. The text is not trimmed or normalised, so a correct serial with a leading
    ''' or trailing space matches no branch and falls through to the Else message. No format check
    ''' is made on length or dashes: only exact equality with one of the literals counts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'solo unas pocas personas conocen el serial del software:
        'ttyyu-yyyre-uytre-poium-wssdr
        'ppoiu-gtggr-iopuy-poiom-wsjju
        'ljuuy-hhytr-ojjhy-xxdfr-kkuyt
        'pojjy-hhytr-ollop-sdeer-kkuyt
        'lpiiu-kiuyt-sddse-sropp-uyytr
        'pooiu-ggtre-wweds-frewq-nnhgf
        'oopuy-awwqe-gtyui-frewq-kkoiu
        'poiuy-hgtre-gtrew-juytr-jlbot
        'pplki-bilbo-ambros-pipei-lucss
        'kopoi-liouy-hytre-juytr-hhytr
        'loouy-puytr-hhhyt-lopir-loiiu
        'kiuyt-hhytr-jytff-ffrel-mmnbg
        'nnbmn-hhytr-jlptf-ffrel-kkjbg
        'ccvvd-ffdxz-poljy-fdwwq-vvczz
        'kkkio-ffdxz-poluy-hgfdd-vvkzz
        'kkopy-kjuyt-hgffr-hgood-vmmzz
        'lpiuf-kkiet-hvzfr-hgssd-vaaaz
        'lpouy-ktrrf-gvvfd-kjhgd-viuyt
        'oiuyt-fdret-gvvfd-jkxxd-vilqt
        'hgtrs-fdwwt-gtxfd-jkxxx-gfcxt
        'kiuyw-yygxs-oppfd-kjbbf-gosat
        'kiuye-gddfr-kiuud-dccde-jhgfd
        'hgyyt-loocx-tbbnd-mmvqr-gtffx
        'bvxza-wsaqw-kjnnb-edwsa-ploiu
        'ijhyt-dwsaq-vxxza-mnbvv-dsaqa
        'bvcds-dhytr-llpza-vcxzz-ggvca
        'cxzza-dswsa-cxxza-mnxzz-mnbvc
        'vcxza-dapmn-vzaqs-ssttr-llpoi
        'vcxcs-dnkmn-mokkj-dssaq-cxxsa
        'mmmnb-djjno-julbo-bvvcx-dssaq
        'bpotr-bvvcx-opllk-dsssa-pubvt
        'gffds-hhgfd-okmnb-amnnb-gfccd
        'hggfd-dxxsa-qqqyt-ppljs-emmjn
        'sswqa-dcxxs-knncd-swwqa-zzaqw
        'pploi-ssaqw-cdeww-xswaa-aqwsa
        'jnncd-wkmnc-cxxsa-xatto-qawse
        'jhgfd-ddewe-cdswa-dwssa-mnije
        'feewe-delpe-esswq-dloiu-ccdsw
        'fdeww-weeew-vvfdw-wweqa-vcdsa
        'gttgf-hyhta-vcxxz-lopsa-sxqqw
        'jtrrf-hyhta-vcxxz-lowwa-sxqqw
        'opprf-hyyua-vcxuz-lowwa-spwqq
        'trgfd-hikoa-vcxuz-lowwa-qffgt
        'gttrd-hikoa-vcxuz-poikj-hjygd
        'jutfa-hgtrd-hytsa-poikj-hkkuy
        'oplks-hjywa-lpmmn-deyhh-nvvxz
        'jjuio-nilma-hhytf-dewss-jhnny
        'hydss-niuma-fllmn-eliva-milus

        If TextBox1.Text = "ttyyu-yyyre-uytre-poium-wssdr" Then
            ' The path is built from CurDir() when the button is pressed, so it depends on the
            ' process's current directory rather than on where the executable lives. The
            ' recursos/ayuda folder must already exist there, or SaveFile raises an exception
            ' before the message and the close are reached. UnicodePlainText writes only the text,
            ' without rich-text formatting, even though the file name ends in .html, and any
            ' existing control.html is overwritten.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            ' The confirmation comes after the save, so the user sees it only when the file write
            ' has returned normally. MsgBox is modal, so the close below waits until the user
            ' dismisses it.
            MsgBox("El programa se registró correctamente.Gracias")
            ' Closing here raises the Closing event, which opens Form1. A successful registration
            ' therefore hands control back to that form with no further step in this handler.
            Me.Close()
        ElseIf TextBox1.Text = "ppoiu-gtggr-iopuy-poiom-wsjju" Then
            ' This branch repeats the save, message and close of the first one exactly. Which
            ' serial matched makes no difference to what is written or shown.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "ljuuy-hhytr-ojjhy-xxdfr-kkuyt" Then
            ' Each accepted serial has its own copy of these three steps. Changing the file path,
            ' stream type or message means editing every branch in the same way, or serials will
            ' start to behave differently.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "pojjy-hhytr-ollop-sdeer-kkuyt" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "lpiiu-kiuyt-sddse-sropp-uyytr" Then
            ' Branch order does not matter for the result, since every branch does the same thing.
            ' It only decides how many comparisons run before a match is found.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "pooiu-ggtre-wweds-frewq-nnhgf" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "oopuy-awwqe-gtyui-frewq-kkoiu" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "poiuy-hgtre-gtrew-juytr-jlbot" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "pplki-bilbo-ambros-pipei-lucss" Then
            ' The third group of this literal has six characters instead of five. It is still
            ' accepted, because matching is by whole string, and nothing checks the length of each
            ' group.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "kopoi-liouy-hytre-juytr-hhytr" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "loouy-puytr-hhhyt-lopir-loiiu" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "kiuyt-hhytr-jytff-ffrel-mmnbg" Then
            ' Several literals share groups, for example the same second group as other entries. A
            ' serial is accepted only when all five groups match one literal together; a partial
            ' overlap is not enough.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "nnbmn-hhytr-jlptf-ffrel-kkjbg" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "ccvvd-ffdxz-poljy-fdwwq-vvczz" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "kkkio-ffdxz-poluy-hgfdd-vvkzz" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "kkopy-kjuyt-hgffr-hgood-vmmzz" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "lpiuf-kkiet-hvzfr-hgssd-vaaaz" Then
            ' The same file is the target in every branch. Registering again with a different
            ' valid serial rewrites control.html with whatever txtRegistro holds at that moment.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "lpouy-ktrrf-gvvfd-kjhgd-viuyt" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "oiuyt-fdret-gvvfd-jkxxd-vilqt" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "hgtrs-fdwwt-gtxfd-jkxxx-gfcxt" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "kiuyw-yygxs-oppfd-kjbbf-gosat" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "kiuye-gddfr-kiuud-dccde-jhgfd" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "hgyyt-loocx-tbbnd-mmvqr-gtffx" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "bvxza-wsaqw-kjnnb-edwsa-ploiu" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "ijhyt-dwsaq-vxxza-mnbvv-dsaqa" Then
            ' As in the other branches, Me.Close() is reached only after SaveFile and MsgBox both
            ' return. An exception from the save leaves the dialog open.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "bvcds-dhytr-llpza-vcxzz-ggvca" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "cxzza-dswsa-cxxza-mnxzz-mnbvc" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "vcxza-dapmn-vzaqs-ssttr-llpoi" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "vcxcs-dnkmn-mokkj-dssaq-cxxsa" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "mmmnb-djjno-julbo-bvvcx-dssaq" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "bpotr-bvvcx-opllk-dsssa-pubvt" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "gffds-hhgfd-okmnb-amnnb-gfccd" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "hggfd-dxxsa-qqqyt-ppljs-emmjn" Then
            ' The message text is identical for every serial, so the user cannot tell from the
            ' dialog which entry was accepted.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "sswqa-dcxxs-knncd-swwqa-zzaqw" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "pploi-ssaqw-cdeww-xswaa-aqwsa" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "jnncd-wkmnc-cxxsa-xatto-qawse" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "jhgfd-ddewe-cdswa-dwssa-mnije" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "feewe-delpe-esswq-dloiu-ccdsw" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "fdeww-weeew-vvfdw-wweqa-vcdsa" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "gttgf-hyhta-vcxxz-lopsa-sxqqw" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "jtrrf-hyhta-vcxxz-lowwa-sxqqw" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "opprf-hyyua-vcxuz-lowwa-spwqq" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "trgfd-hikoa-vcxuz-lowwa-qffgt" Then
            ' The comparison depends on the exact characters typed, including the dashes between
            ' groups. A serial typed without dashes, or with other separators, reaches the Else
            ' branch.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "gttrd-hikoa-vcxuz-poikj-hjygd" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "jutfa-hgtrd-hytsa-poikj-hkkuy" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()


        ElseIf TextBox1.Text = "oplks-hjywa-lpmmn-deyhh-nvvxz" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "jjuio-nilma-hhytf-dewss-jhnny" Then
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "hydss-niuma-fllmn-eliva-milus" Then
            ' Each branch writes the same RichTextBox contents. That content does not depend on
            ' the serial entered, since TextBox1 is never copied into txtRegistro here.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")
            Me.Close()

        ElseIf TextBox1.Text = "fddsl-aqqdj-hnnrw-kkpzx-hxxza" Then
            ' This is the last accepted literal before the Else. A new serial is added as another
            ' ElseIf with the same three steps, placed anywhere before the Else.
            txtRegistro.SaveFile(CurDir() + "/recursos/ayuda/control.html", RichTextBoxStreamType.UnicodePlainText)
            MsgBox("El programa se registró correctamente.Gracias")

            ' This close takes the same path as the others: Closing opens Form1 once the
            ' confirmation has been dismissed.
            Me.Close()
        Else
            ' Reached for any text that equals none of the literals, including an empty box. The
            ' dialog stays open, TextBox1 keeps what was typed so it can be corrected, and
            ' control.html is not written.
            MsgBox("El serial indicado no es válido.")
        End If
    End Sub

End Class
