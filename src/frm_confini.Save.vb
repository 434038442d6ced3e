' Saves the form's text boxes into one configuration text file and guards against losing edits on
' close. The save handler picks the target path, puts Creator first and then joins each section
' name and its box's text with Absatz separators. It then normalises line endings, overwrites the
' file and clears every box's Modified flag. OnClosing, which the cancel button also reaches,
' checks those flags and offers to run the same save handler.
Partial Public Class frm_confini
    Inherits System.Windows.Forms.Form

    'Declare String


    'Button Save
    Private Sub btn_confini_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_confini_save.Click
        Dim Conf_Name As String
        ' Nothing also compares equal to "" in Visual Basic, so an unset Conf_O_name takes the INI
        ' branch too.
        If Conf_O_name = "" Then
            ' With no path given, the target file path comes from the Files/Confini entry of
            ' CalleFen.ini in the application folder, read through WertLesen with an empty
            ' default.
            Dim Conf_Pfad = My.Application.Info.DirectoryPath & "\CalleFen.ini"
            Dim inidatei_pr As SyrinoINI = New SyrinoINI(Conf_Pfad)

            Conf_Name = inidatei_pr.WertLesen("Files", "Confini", "", 1024)
        Else
            Conf_Name = Conf_O_name
        End If

        'New Creator string
        Conf_neu = Creator & _
        Absatz & il2 & Absatz & txt_il2.Text & Absatz & _
        window & Absatz & txt_window.Text & Absatz & _
        glprovider & Absatz & txt_glprovider.Text & Absatz & _
        glproviders & Absatz & txt_glproviders.Text & Absatz & _
        conf_net & Absatz & txt_conf_net.Text & Absatz & _
        maxlag & Absatz & txt_maxlag.Text & Absatz & _
        chat & Absatz & txt_chat.Text & Absatz & _
        game & Absatz & txt_game.Text & Absatz & _
        hotkeygame & Absatz & txt_hotkeygame.Text & Absatz & _
        hotkeygui & Absatz & txt_hotkeygui.Text & Absatz & _
        hookviewflyconfig & Absatz & txt_hookviewfly.Text & Absatz & _
        Absatz & hookview & Absatz & txt_hookview.Text & Absatz & _
        hookviewconfig & Absatz & txt_hookviewconfig.Text & Absatz & _
        hotkeybuilder & Absatz & txt_hotkeybuilder.Text & Absatz & _
        mousexyz & Absatz & txt_mousexyz.Text & Absatz & _
        mousexyzconfig & Absatz & txt_mousexyzconfig.Text & Absatz & _
        Absatz & hotkeyconsole & Absatz & txt_hotkeyconsole.Text & Absatz & _
        console & Absatz & txt_console.Text & Absatz & _
        sound & Absatz & txt_sound.Text & Absatz & _
        Absatz & rts & Absatz & txt_rts.Text & Absatz & _
        rtsmouse & Absatz & txt_rtsmouse.Text & Absatz & _
        rtsjoystick & Absatz & txt_rtsjoystick.Text & Absatz & _
        renderdirectx & Absatz & txt_renderdirectx.Text & Absatz & _
        renderopengl & Absatz & txt_renderopengl.Text & Absatz & _
        dgen & Absatz & txt_dgen.Text & Absatz

        'Filter
        Conf_neu = Conf_neu.Replace(Absatz & Absatz, Absatz)
        ' Three passes turn line endings into CRLF; first, a CRLF followed by a bare LF loses that
        ' extra LF.
        Conf_neu = Conf_neu.Replace(vbCrLf & vbLf, vbCrLf)
        ' Every LF becomes CRLF, including the LF of an existing CRLF, so "a" CR LF "b" turns into
        ' "a" CR CR LF "b".
        Conf_neu = Conf_neu.Replace(vbLf, vbCrLf)
        ' Collapses that doubled CR, returning "a" CR CR LF "b" to "a" CR LF "b".
        Conf_neu = Conf_neu.Replace(vbCr & vbCrLf, vbCrLf)

        ' Append is False, so the whole file is replaced; if this throws, the success message and
        ' flag reset below are skipped.
        My.Computer.FileSystem.WriteAllText(Conf_Name, Conf_neu, False, System.Text.Encoding.Default)

        MsgBox(mldg_success, vbInformation, "Speicherung erfolgreich!")

        '------------Modified = false------------
        txt_chat.Modified = False
        ' Clearing these flags stops OnClosing from prompting after a save; a box added to the
        ' saved text needs a line here and in OnClosing.
        txt_conf_net.Modified = False
        txt_console.Modified = False
        txt_dgen.Modified = False
        txt_game.Modified = False
        txt_glprovider.Modified = False
        txt_glproviders.Modified = False
        txt_hookview.Modified = False
        txt_hookviewconfig.Modified = False
        txt_hookviewfly.Modified = False
        txt_hotkeybuilder.Modified = False
        txt_hotkeyconsole.Modified = False
        txt_hotkeygame.Modified = False
        txt_hotkeygui.Modified = False
        txt_il2.Modified = False
        txt_maxlag.Modified = False
        txt_mousexyz.Modified = False
        txt_mousexyzconfig.Modified = False
        txt_renderdirectx.Modified = False
        txt_renderopengl.Modified = False
        txt_rts.Modified = False
        txt_rtsjoystick.Modified = False
        txt_rtsmouse.Modified = False
        txt_sound.Modified = False
        txt_window.Modified = False
        '------------Modified = false------------
    End Sub

    '------------Change-------------
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        ' The base call raises the Closing event before the prompt below.
        MyBase.OnClosing(e)

        Dim answer_save As String

        '------------frm_Abfrage when Modified---------------
        If txt_chat.Modified Or _
        txt_conf_net.Modified Or _
        txt_console.Modified Or _
        txt_dgen.Modified Or _
        txt_game.Modified Or _
        txt_glprovider.Modified Or _
        txt_glproviders.Modified Or _
        txt_hookview.Modified Or _
        txt_hookviewconfig.Modified Or _
        txt_hookviewfly.Modified Or _
        txt_hotkeybuilder.Modified Or _
        txt_hotkeyconsole.Modified Or _
        txt_hotkeygame.Modified Or _
        txt_hotkeygui.Modified Or _
        txt_il2.Modified Or _
        txt_maxlag.Modified Or _
        txt_mousexyz.Modified Or _
        txt_mousexyzconfig.Modified Or _
        txt_renderdirectx.Modified Or _
        txt_renderopengl.Modified Or _
        txt_rts.Modified Or _
        txt_rtsjoystick.Modified Or _
        txt_rtsmouse.Modified Or _
        txt_sound.Modified Or _
        txt_window.Modified Then

            ' Only the Modified flags decide whether to ask; e.Cancel is never set here, so the
            ' form closes after either answer.
            answer_save = MsgBox(mldg_save, vbYesNo, "Datei wurde verändert!!!")

            ' The save handler ignores its sender and e arguments, so the path is chosen as for
            ' the button.
            If answer_save = vbYes Then btn_confini_save_Click(Conf_O_name, e)
        End If
        '------------frm_Abfrage when Modified---------------
    End Sub

    '------------Cancel---------------
    Private Sub btn_confini_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_confini_cancel.Click
        ' Close runs OnClosing, so cancelling with unsaved edits still offers to save.
        Me.Close()
    End Sub
End Class
