' Shows video-clip listing sites in an embedded ActiveX web browser, picked by name from a combo
' box. Load blanks the browser and fills the combo box with five site names. A selection change
' navigates to the page matching the selected text. Browser events feed the status bar panel and
' the progress bar, and toolbar buttons map by position to browser commands. Closing the form
' shows a new Form1.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Public Class frmVideoClips

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    ''' <summary>
    ''' Each close creates and shows a new Form1 instance and does not cancel the close.
    ''' </summary>
    Private Sub frmVideoClips_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Dim ventanaprincipal As New Form1
        ventanaprincipal.Show()
    End Sub

    Private Sub frmVideoClips_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts on a blank page so nothing loads until a site is chosen.
        wbVideoClips.Navigate("about:blank")
        ComboBox1.Items.Add("Yahoo")
        ComboBox1.Items.Add("Terra")
        ComboBox1.Items.Add("MySpace")
        ComboBox1.Items.Add("Ya")
        ComboBox1.Items.Add("WopVideos.com")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Comparisons use the exact text added in Load, so renaming an entry there needs the same
        ' change here, or that choice navigates nowhere.
        If ComboBox1.Text = "Terra" Then
            wbVideoClips.Navigate("http://multimedia.terra.es/listado.cfm?s=47&t=20&r=t")
        End If

        If ComboBox1.Text = "Yahoo" Then
            wbVideoClips.Navigate("http://es.music.yahoo.com/musicvideos")
        End If

        If ComboBox1.Text = "MySpace" Then
            wbVideoClips.Navigate("http://music.myspace.com/index.cfm?fuseaction=music")
        End If

        If ComboBox1.Text = "Ya" Then
            wbVideoClips.Navigate("http://especiales.ya.com/videoclips")
        End If

        If ComboBox1.Text = "WopVideos.com" Then
            wbVideoClips.Navigate("http://www.wopvideos.com")
        End If

    End Sub

    Private Sub wbVideoClips_StatusTextChange(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_StatusTextChangeEvent) Handles wbVideoClips.StatusTextChange
        StatusBarPanel2.Text = e.text
    End Sub

    Private Sub wbVideoClips_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles wbVideoClips.Enter

    End Sub

    Private Sub wbVideoClips_ProgressChange(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_ProgressChangeEvent) Handles wbVideoClips.ProgressChange
        ' If an assignment fails, for example when progress is outside 0 to Maximum, the error is
        ' skipped and the bar is not updated for that value.
        On Error Resume Next
        pbVideoClips.Maximum = e.progressMax
        pbVideoClips.Value = e.progress
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        On Error Resume Next
        ' Button index picks the command, and indexes without a case, such as 4, do nothing.
        ' Errors from a command, such as going back with no history, are skipped.
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                wbVideoClips.GoBack()
            Case 1
                wbVideoClips.Stop()
            Case 2
                wbVideoClips.GoForward()
            Case 3
                wbVideoClips.Refresh2()
            Case 5
                wbVideoClips.ExecWB(SHDocVw.OLECMDID.OLECMDID_PRINT, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_DODEFAULT, 300)
        End Select

    End Sub

End Class
