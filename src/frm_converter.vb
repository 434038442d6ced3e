' Converts a mission text file in properties form into a briefing file in bracketed sections. A
' load handler reads the chosen file into a text box and into the il2_temp field. The convert
' handler rewrites that text through a fixed series of string replacements and shows the result in
' txt_cod. The save handler writes txt_cod as UTF-8 under a name built from the loaded path and a
' language suffix. The il2_open dialog's FileName is the shared state that links loading,
' converting and saving.
Imports System.IO
Public Class frm_converter
    ''' <summary>
    ''' First line of the loaded file; the convert step strips its "Name " prefix and uses the rest
    ''' as the mission name.
    ''' </summary>
    Dim Info_name As String
    ''' <summary>
    ''' Kept as a field so that the convert and save handlers can read the loaded path from its
    ''' FileName after the dialog closes.
    ''' </summary>
    Dim il2_open As New OpenFileDialog
    Dim cod_save As New SaveFileDialog
    ''' <summary>
    ''' Working copy of the loaded text; converting rewrites it in place, so pressing Convert again
    ''' starts from the previous result until a file is reloaded.
    ''' </summary>
    Dim il2_temp As String = ""
    ''' <summary>
    ''' Language suffix for the saved file name, such as "_de", or "" for all languages.
    ''' </summary>
    Dim cod_loc As String
    Dim Dateiname_bereinigt As String
    Private Sub btn_il2_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_il2_load.Click
        '   'Name als Info holen
        Info_name = ""
        With il2_open
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = "*.properties"
            .Filter = "IL2-Properties-Dateien (*.properties)|*.properties"
            .RestoreDirectory = True
            Dim il2_open_result As DialogResult = .ShowDialog
            If il2_open_result = DialogResult.Cancel Then Exit Sub
        End With
        ' The first line is read on its own stream before the whole file is read again below; both
        ' reads use Encoding.Default, while saving uses UTF-8.
        Dim il2_open_stream As New FileStream(il2_open.FileName, FileMode.Open, FileAccess.Read)
        Dim il2_open_lesen As New StreamReader(il2_open_stream, System.Text.Encoding.Default)
        Info_name = il2_open_lesen.ReadLine()
        il2_open_lesen.Close()
        il2_open_stream.Close()
        ' Clearing the output also resets its Modified flag, so loading a new file discards the
        ' old output without a prompt on close.
        txt_cod.Clear()
        txt_il2.Clear()
        txt_il2.Text = File.ReadAllText(il2_open.FileName, System.Text.Encoding.Default)
        il2_temp = ""
        il2_temp = txt_il2.Text
    End Sub
    Private Sub btn_convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_convert.Click
        ' In Properties nach Sonderzeichen suchen und ersetzen
        Dim Umlaut_Ae_Alt As String = "Ä"
        ' VB strings have no escapes, so each Neu value is the literal six-character escape; the
        ' replacements further down turn these escapes back into the real characters.
        Dim Umlaut_Ae_Neu As String = "\u00C4"
        Dim Umlaut_Oe_Alt As String = "Ö"
        Dim Umlaut_Oe_Neu As String = "\u00D6"
        Dim Umlaut_Ue_Alt As String = "Ü"
        Dim Umlaut_Ue_Neu As String = "\u00DC"
        Dim Umlaut_ae_klein_Alt As String = "ä"
        Dim Umlaut_ae_klein_Neu As String = "\u00E4"
        Dim Umlaut_oe_klein_Alt As String = "ö"
        Dim Umlaut_oe_klein_Neu As String = "\u00F6"
        Dim Umlaut_ue_klein_Alt As String = "ü"
        Dim Umlaut_ue_klein_Neu As String = "\u00FC"
        Dim Umlaut_ss_Alt As String = "ß"
        Dim Umlaut_ss_Neu As String = "\u00DF"
        ' The two characters backslash and n, as properties files write a line break inside a
        ' value.
        Dim new_Line_Alt As String = "\n"
        Dim new_Line_Neu As String = vbCrLf
        ' Each keyword ends with a space, so a match needs a keyword followed by its value;
        ' Replace matches it anywhere in the text, not only at line starts.
        Dim Namenseintrag_Alt As String = "Description "
        Dim Namenseintrag_Neu As String = "<Name>" & vbCrLf & "Regular" & vbCrLf & "<Description>" & vbCrLf
        Dim Mission_Name_Alt As String = "Name "
        Dim Mission_Name_Neu As String = "[Mission]" & vbCrLf & "<Name>" & vbCrLf & "Mission" & vbCrLf & "<Description>" & vbCrLf
        Dim Info_Name_Alt As String = "Short "
        Dim Info_Name_Neu As String = "[Info]" & vbCrLf & "<Name>" & vbCrLf
        Dim Info_IL2_Army_End As String = "</ARMY>"
        Dim Info_IL2_Red As String = "<ARMY RED>"
        Dim Info_IL2_Blue As String = "<ARMY BLUE>"
        Dim Info_IL2_NO As String = "<ARMY NONE>"
        Dim Info_RED As String = "[Army Red]" & vbCrLf & "<Name>" & vbCrLf & "ARMY RED" & vbCrLf & "<Description>" & vbCrLf
        Dim Info_BLUE As String = "[Army Blue]" & vbCrLf & "<Name>" & vbCrLf & "ARMY BLUE" & vbCrLf & "<Description>" & vbCrLf
        Dim Info_NO As String = "[Army None]" & vbCrLf & "<Name>" & vbCrLf & "ARMY NONE" & vbCrLf & "<Description>" & vbCrLf
        ' The literal "\t" escape becomes five spaces.
        Dim Tabulator_Alt As String = "\t"
        Dim Tabulator_Neu As String = "     "
        Dim Def_End As String = vbCrLf
        Dim Def_Ende As String = Def_End & Def_End
        ' Full path without extension and with underscores as spaces, e.g.
        ' "C:\m\my_run.properties" gives "C:\m\my run".
        Dateiname_bereinigt = il2_open.FileName.Replace(".properties", "")
        Dateiname_bereinigt = Dateiname_bereinigt.Replace("_", " ")
        ' The first line of the file minus its "Name " prefix, e.g. "Name Bombing Run" gives
        ' "Bombing Run", fills the name and both captions of the [Info] block. With no file loaded,
        ' or an empty one, there is no first line; Replace then gives Nothing, which joins as "".
        Info_name = Replace(Info_name, "Name ", "")
        Dim Info_Text As String = Info_name & vbCrLf & "<Description>" & vbCrLf & "<Slide>" & vbCrLf & vbCrLf & "<Caption>" & vbCrLf & Info_name & vbCrLf & "<Slide>" & vbCrLf & vbCrLf & "<Caption>" & vbCrLf & Info_name & vbCrLf


        ' Takes the place of the "Short " keyword, so the [Info] block appears where that entry
        ' stood.
        Dim Info_COD As String = Info_Name_Neu & Info_Text

        ' A "\n" escape together with the ">" before it is dropped when the end tag follows, e.g.
        ' "text>\n</ARMY>" becomes "text</ARMY>".
        il2_temp = il2_temp.Replace(">" & new_Line_Alt & Info_IL2_Army_End, Info_IL2_Army_End)
        ' Every remaining "\n" escape becomes a real CRLF; the tag handling below relies on this.
        il2_temp = il2_temp.Replace(new_Line_Alt, new_Line_Neu)
        ' Removing the end tag together with its line break first keeps an empty line from
        ' remaining where the tag stood. A tag with the next one right behind it, as the editor
        ' writes "</ARMY><ARMY RED>", becomes a line break so that block starts its own line.
        il2_temp = il2_temp.Replace(Info_IL2_Army_End & vbCrLf, "")
        il2_temp = il2_temp.Replace(Info_IL2_Army_End, Def_End)

        ' "Name " is replaced before "Short " and "Description ", and the inserted text contains
        ' none of these keywords with a trailing space, so no pass rewrites an earlier insertion.
        il2_temp = il2_temp.Replace(Mission_Name_Alt, Mission_Name_Neu)
        il2_temp = il2_temp.Replace(Info_Name_Alt, Info_COD)
        il2_temp = il2_temp.Replace(Namenseintrag_Alt, Namenseintrag_Neu)
        il2_temp = il2_temp.Replace(Info_IL2_Blue, Info_BLUE)
        il2_temp = il2_temp.Replace(Info_IL2_Red, Info_RED)
        il2_temp = il2_temp.Replace(Info_IL2_NO, Info_NO)

        il2_temp = il2_temp.Replace(Tabulator_Alt, Tabulator_Neu)
        il2_temp = il2_temp.Replace(Umlaut_Ae_Neu, Umlaut_Ae_Alt)
        il2_temp = il2_temp.Replace(Umlaut_Oe_Neu, Umlaut_Oe_Alt)
        il2_temp = il2_temp.Replace(Umlaut_Ue_Neu, Umlaut_Ue_Alt)
        il2_temp = il2_temp.Replace(Umlaut_ae_klein_Neu, Umlaut_ae_klein_Alt)
        il2_temp = il2_temp.Replace(Umlaut_oe_klein_Neu, Umlaut_oe_klein_Alt)
        il2_temp = il2_temp.Replace(Umlaut_ue_klein_Neu, Umlaut_ue_klein_Alt)
        il2_temp = il2_temp.Replace(Umlaut_ss_Neu, Umlaut_ss_Alt)


        ' Each pass shortens a doubled CRLF before a header or keyword to one. Replace does not
        ' rescan, so three breaks before "[Info]" become two, not one.
        il2_temp = il2_temp.Replace(Def_Ende & "[Info]", Def_End & "[Info]")
        il2_temp = il2_temp.Replace(Def_Ende & "[Army Red]", Def_End & "[Army Red]")
        il2_temp = il2_temp.Replace(Def_Ende & "[Army Blue]", Def_End & "[Army Blue]")
        il2_temp = il2_temp.Replace(Def_Ende & "[Army None]", Def_End & "[Army None]")

        il2_temp = il2_temp.Replace(Def_Ende & "<Name>", Def_End & "<Name>")
        il2_temp = il2_temp.Replace(Def_Ende & "ARMY BLUE", Def_End & "ARMY BLUE")
        il2_temp = il2_temp.Replace(Def_Ende & "ARMY RED", Def_End & "ARMY RED")
        il2_temp = il2_temp.Replace(Def_Ende & "ARMY NONE", Def_End & "ARMY NONE")

        il2_temp = il2_temp.Replace(Def_Ende & "<Description>", Def_End & "<Description>")
        il2_temp = il2_temp.Replace(Def_Ende & "Mission", Def_End & "Mission")
        il2_temp = il2_temp.Replace(Def_Ende & "Regular", Def_End & "Regular")

        txt_cod.Clear()
        txt_cod.Text = il2_temp
        ' Marks the output as unsaved so closing asks to save it; set after Text, which clears it.
        txt_cod.Modified = True
    End Sub
    Private Sub btn_cod_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cod_save.Click
        ' Exactly one suffix is chosen; when none of the listed buttons is checked, "_ru" is used.
        If radio_all.Checked Then
            cod_loc = ""
        ElseIf radio_cs.Checked Then
            cod_loc = "_cs"
        ElseIf radio_de.Checked Then
            cod_loc = "_de"
        ElseIf radio_en.Checked Then
            cod_loc = "_en"
        ElseIf radio_es.Checked Then
            cod_loc = "_es"
        ElseIf radio_fr.Checked Then
            cod_loc = "_fr"
        ElseIf radio_it.Checked Then
            cod_loc = "_it"
        ElseIf radio_pl.Checked Then
            cod_loc = "_pl"
        Else
            cod_loc = "_ru"
        End If

        ' Strips the extension from the stored path itself. The second and later saves leave it
        ' unchanged because the extension is already gone.
        il2_open.FileName = il2_open.FileName.Replace(".properties", "")

        Dim cod_save_result As DialogResult
        With cod_save
            .CheckPathExists = True
            .OverwritePrompt = True
            ' Suggested name, e.g. "C:\m\run.properties" with German selected gives
            ' "C:\m\run_de.briefing".
            .FileName = il2_open.FileName & cod_loc & ".briefing"
            .DefaultExt = "*.briefing"
            .Filter = "COD-Briefing-Dateien (*.briefing)|*.briefing"
            .RestoreDirectory = True
            'Save-Dialog anzeigen
            cod_save_result = .ShowDialog
            'Falls Datei nicht gespeichert, abbrechen
            If cod_save_result = DialogResult.Cancel Then Exit Sub
        End With
        'Speichern
        My.Computer.FileSystem.WriteAllText(cod_save.FileName, txt_cod.Text, False, System.Text.Encoding.UTF8)
        ' The write above overwrites any existing file (append False); clearing the flag keeps
        ' OnClosing from asking again.
        txt_cod.Modified = False
    End Sub
    Private Sub frm_converter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lbl_copy.Text = My.Settings.Copyright
        lbl_copy.Text = lbl_copy.Text.Replace("(c)", "©")
        ' Makes "all languages" the default, so the save suffix is empty unless another button is
        ' picked.
        radio_all.Checked = True 'boolsche Variablen beschreiben
    End Sub
    ''' <summary>
    ''' Base handling runs first. The prompt appears only for output that is unsaved and non-empty.
    ''' The form closes after the prompt in every case, since e.Cancel is left unchanged.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        If txt_cod.Modified = True And txt_cod.Text <> "" Then
            Dim attention As String = MsgBox("Die Datei wurde bisher nicht gespeichert! Jetzt nachholen?", MsgBoxStyle.YesNo, "DATEI GEÄNDERT!!!")
            Dim resultname As String = il2_open.FileName = il2_open.FileName.Replace(".properties", "")
            ' Yes runs the same save path as the button, including its dialog.
            If attention = MsgBoxResult.Yes Then btn_cod_save_Click(resultname, e)
        End If
    End Sub
End Class
