' Edits a mission briefing stored as a .properties text file. A briefing has a title, a short
' text, a description and optional general, blue-side and red-side sections, and each part has its
' own text box. TextdokumentÖffnen reads a file, turns its escaped breaks back into real line
' breaks, splits the text into sections at the Short, Description and army marker lines, and fills
' the boxes. The two save handlers do the reverse: they join the boxes into a
' Name/Short/Description text with escaped breaks, escaped umlauts and a language suffix in the
' file name. Form fields carry the shared state: temp_prop_oe and temp_prop_s choose the save
' target, while the boxes' Modified flags, the red back colour and strip_sp mark unsaved edits.
' Save-as also lets frm_mission pick a mission file to copy beside the briefing.
Imports System.IO
Imports System.Text

Public Class frm_editor
    ''' <summary>
    ''' The six section texts. Each load copies the parsed sections here before filling the boxes,
    ''' and each save reads the boxes back into them before building the file text.
    ''' </summary>
    Dim Titel As String
    Dim Kurz As String
    Dim Beschreibung As String
    Dim army_allg As String
    Dim army_blue_box As String
    Dim army_red_box As String
    Dim army_alle As String
    Dim Rot As String
    Dim Blau As String
    ''' <summary>
    ''' Each umlaut, ß and degree character is paired with an escape text used in the file. VB does
    ''' not process backslash escapes, so each *_sonder value is literal text that starts with a
    ''' backslash and a u. The save replaces the character with its escape text, and the load
    ''' replaces it back.
    ''' </summary>
    Dim AE As String = "Ä"
    Dim UE As String = "Ü"
    Dim OE As String = "Ö"
    Dim a_e As String = "ä"
    Dim o_e As String = "ö"
    Dim u_e As String = "ü"
    Dim ss As String = "ß"
    Dim grad As String = "°"
    Dim AE_sonder As String = "\u00C4"
    Dim UE_sonder As String = "\u00DC"
    Dim OE_sonder As String = "\u00D6"
    Dim a_e_sonder As String = "\u00E4"
    Dim o_e_sonder As String = "\u00F6"
    Dim u_e_sonder As String = "\u00FC"
    Dim ss_sonder As String = "\u00DF"
    Dim grad_zeichen_sonder As String = "\u00B0"
    ''' <summary>
    ''' Section markers. In the file each one follows an escaped break inside the Description line.
    ''' The load puts each marker on a line of its own so that LineInput can match it as a whole
    ''' line. &lt;/ARMY&gt; closes any of the three sections.
    ''' </summary>
    Dim army_red As String = "<ARMY RED>"
    Dim army_blue As String = "<ARMY BLUE>"
    Dim army_all As String = "<ARMY NONE>"
    Dim army_end As String = "</ARMY>"
    ''' <summary>
    ''' These are two literal characters, a backslash and an n, because VB treats them as no escape.
    ''' This is how a line break is stored inside one file line. Absatz_normal (CR LF) is the break
    ''' used in the boxes and between the Name, Short and Description lines.
    ''' </summary>
    Dim Absatz_neu As String = "\n"
    Dim Absatz_normal As String = vbCrLf
    Dim Absatzdoppel As String = Absatz_normal & Absatz_normal
    ''' <summary>
    ''' A bare LF, which the save turns into an escaped break (description) or removes (short text
    ''' and title).
    ''' </summary>
    Dim Absatz_lf As String = Chr(10)
    ''' <summary>
    ''' The file number is taken once, when the form is built, and is reused by every read in
    ''' TextdokumentÖffnen, which opens and closes it within one call.
    ''' </summary>
    Dim datNr As Integer = FreeFile()
    Dim Sicherheitsabfrage As String = "Datei speichern bevor die nächste Aktion ausgeführt wird?"
    Dim Speichern As New SaveFileDialog
    Dim öffnen As New OpenFileDialog
    Const Help As String = "CalleFen.chm" 'Hilfedatei
    Dim il2_reg32 As Microsoft.Win32.RegistryKey 'IL-2 Pfad in Registry 32 bit
    Dim il2_reg64 As Microsoft.Win32.RegistryKey 'IL-2 Pfad in Registry 64 bit
    Dim value As String
    Dim Komplett As String
    Dim Antwort As MsgBoxResult
    ''' <summary>
    ''' Section texts gathered line by line during a load, each line followed by CR LF, before the
    ''' keyword and marker lines are stripped out of them.
    ''' </summary>
    Dim Zwitxt_tmp As String
    Dim Zwitxt_titel As String
    Dim Zwitxt_kurz As String
    Dim Zwitxt_beschreibung As String
    Dim Zwitxt_army_all As String
    Dim Zwitxt_army_red As String
    Dim Zwitxt_army_blue As String
    ''' <summary>
    ''' Holds first the whole file text during normalisation, then each line read by LineInput.
    ''' </summary>
    Dim LoT_tmp As String
    Dim LoT_titel As String
    Dim LoT_kurz As String
    Dim LoT_beschreibung As String
    Dim LoT_army_all As String
    Dim LoT_army_red As String
    Dim LoT_army_blue As String
    ''' <summary>
    ''' File name without folder and without .properties but with any language suffix, for example
    ''' brief_de, used as the window caption.
    ''' </summary>
    Public File_Name_Short As String
    ''' <summary>
    ''' temp_prop_oe is the full path the form was loaded from or saved as, and it is preferred as
    ''' the save target. temp_prop_s is the fallback: a plain save sets it to the short name and
    ''' save-as sets it to the full path.
    ''' </summary>
    Dim temp_prop_s As String
    Dim temp_prop_oe As String
    Dim mission_dir32 As String
    Dim mission_dir64 As String
    ''' <summary>
    ''' Written ahead of the description text on every save and removed again on load, so it never
    ''' appears in the description box.
    ''' </summary>
    Dim Creator As String = "Briefing created by Jarvis's CalleFen"
    Dim dataObj As IDataObject = Clipboard.GetDataObject()
    ''' <summary>
    ''' Back colour captured on load and restored after a save, which clears the red unsaved marker.
    ''' </summary>
    Dim cur_color
    Dim il2_open As New OpenFileDialog
    Dim cod_save As New SaveFileDialog
    Dim il2_temp As String
    Dim cod_loc As String
    Dim Dateiname_bereinigt As String

    ''' <summary>
    ''' Calls the base first, which raises the Load event and so runs frm_editor_Load. It then opens
    ''' the two registry keys, the plain path and its Wow6432Node counterpart; OpenSubKey gives
    ''' Nothing for a missing key. The back colour is stored before any edit can turn it red. The
    ''' save button stays disabled until a box or a language radio changes.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        Dim data As New DataObject
        il2_reg32 = My.Computer.Registry.LocalMachine.OpenSubKey("software\ubi soft\IL-2 Sturmovik 1946")
        il2_reg64 = My.Computer.Registry.LocalMachine.OpenSubKey("software\Wow6432Node\Ubi Soft\IL-2 Sturmovik 1946")
        cur_color = Me.BackColor
        ' Shown here and hidden again when OnClosing saves the briefing.
        frm_mdiCalleFen.mnu_linie_2.Visible = True
        strip_sp.Enabled = False
        ' Leaves empty text on the clipboard, replacing whatever the user had there. The save-as
        ' handler takes its mission file from frm_mission.misDat, not from the clipboard.
        data.SetData(DataFormats.Text, "")
        Clipboard.SetDataObject(data)
    End Sub

    ''' <summary>
    ''' Loads a briefing file into the six boxes in three phases. First, string replacements turn
    ''' escaped breaks into CR LF and put each section keyword and marker on its own line. Then
    ''' LineInput walks the lines through loops and GoTo labels that route each line into the title,
    ''' short, description, general, red or blue text. Finally, keywords and markers are stripped
    ''' and the language radio is set from the file name.
    ''' </summary>
    Public Sub TextdokumentÖffnen(ByVal Dateiname As String)
        ' Read in the system code page that the save handlers write with.
        LoT_tmp = My.Computer.FileSystem.ReadAllText(Dateiname, Encoding.Default)
        ' Escaped breaks directly before a marker are dropped first, the double case before the
        ' single, so the blanket conversion below leaves no empty lines in front of markers.
        ' Example: text\n\n<ARMY RED> becomes text<ARMY RED>.
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & Absatz_neu & army_red, army_red)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & Absatz_neu & army_blue, army_blue)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & Absatz_neu & army_all, army_all)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & Absatz_neu & army_end, army_end)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & army_red, army_red)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & army_blue, army_blue)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & army_all, army_all)
        LoT_tmp = LoT_tmp.Replace(Absatz_neu & army_end, army_end)
        ' Each remaining escaped break becomes a real CR LF. Example: A\nB becomes A, CR LF, B.
        LoT_tmp = LoT_tmp.Replace(Absatz_neu, Absatz_normal)
        ' Each marker is wrapped in CR LF so it stands alone on a line. The replacements that
        ' follow collapse a doubled break on either side of a marker to a single one.
        LoT_tmp = LoT_tmp.Replace(army_red, Absatz_normal & army_red & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_blue, Absatz_normal & army_blue & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_all, Absatz_normal & army_all & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_end, Absatz_normal & army_end & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_red & Absatzdoppel, Absatz_normal & army_red & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_blue & Absatzdoppel, Absatz_normal & army_blue & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_all & Absatzdoppel, Absatz_normal & army_all & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_end & Absatzdoppel, Absatz_normal & army_end & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_red, Absatz_normal & army_red)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_blue, Absatz_normal & army_blue)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_all, Absatz_normal & army_all)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_red, Absatz_normal & army_red)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_blue, Absatz_normal & army_blue)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_all, Absatz_normal & army_all)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & army_end, Absatz_normal & army_end)
        LoT_tmp = LoT_tmp.Replace(army_end & Absatzdoppel, army_end & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_red & Absatzdoppel, army_red & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_blue & Absatzdoppel, army_blue & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_all & Absatzdoppel, army_all & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_end & Absatzdoppel, army_end & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_red & Absatzdoppel, army_red & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_blue & Absatzdoppel, army_blue & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(army_all & Absatzdoppel, army_all & Absatz_normal)
        ' The keywords are split off the same way: a saved line "Description text" becomes a
        ' Description line with the text on the next line, which is what the loops compare
        ' against. The Name keyword stays inline and is removed from the title later.
        LoT_tmp = LoT_tmp.Replace("Description ", Absatz_normal & "Description" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace("Short ", Absatz_normal & "Short" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & "Description" & Absatzdoppel, Absatz_normal & "Description" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & "Short" & Absatzdoppel, Absatz_normal & "Short" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & "Description" & Absatzdoppel, Absatz_normal & "Description" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & "Short" & Absatzdoppel, Absatz_normal & "Short" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & "Description" & Absatzdoppel, Absatz_normal & "Description" & Absatz_normal)
        LoT_tmp = LoT_tmp.Replace(Absatzdoppel & "Short" & Absatzdoppel, Absatz_normal & "Short" & Absatz_normal)
        ' Turns the escape texts back into the characters, the reverse of the save's mapping.
        LoT_tmp = LoT_tmp.Replace(AE_sonder, AE)
        LoT_tmp = LoT_tmp.Replace(OE_sonder, OE)
        LoT_tmp = LoT_tmp.Replace(UE_sonder, UE)
        LoT_tmp = LoT_tmp.Replace(a_e_sonder, a_e)
        LoT_tmp = LoT_tmp.Replace(o_e_sonder, o_e)
        LoT_tmp = LoT_tmp.Replace(u_e_sonder, u_e)
        LoT_tmp = LoT_tmp.Replace(ss_sonder, ss)
        LoT_tmp = LoT_tmp.Replace(grad_zeichen_sonder, grad)
        ' Removes the Creator line that every save puts in front of the description, with the
        ' three breaks a save writes after it, so it does not show up in the box.
        LoT_tmp = LoT_tmp.Replace(Creator & Absatz_normal & Absatz_normal & Absatz_normal, "")
        LoT_tmp = LoT_tmp.Replace(Creator & Absatz_normal & Absatz_normal, "")
        LoT_tmp = LoT_tmp.Replace(Creator & Absatz_normal, "")
        ' The normalised text goes through a temp file only so the FileOpen/LineInput reader can
        ' split it into lines. The file is deleted once the boxes are filled. It is written in the
        ' encoding LineInput reads: the system code page on Windows, UTF-8 under Mono.
        Dim tmpFn As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(tmpFn, LoT_tmp, If(Type.GetType("Mono.Runtime") Is Nothing, Encoding.Default, New UTF8Encoding(False)))
        FileOpen(datNr, tmpFn, OpenMode.Input)
        LoT_tmp = ""
        ' Title phase: every line before the Short or Description line is title. A red or blue
        ' marker jumps straight to its section, and <ARMY NONE> ends the title. Example: the lines
        ' Name Foo, an empty line and Short give a title of Name Foo plus two CR LF, and reading
        ' stops at Short.
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_all Then Exit While
            If LoT_tmp = army_blue Then GoTo army_blue
            If LoT_tmp = army_red Then GoTo army_red
            If LoT_tmp = "Short" Then Exit While
            If LoT_tmp = "Description" Then Exit While
            Zwitxt_titel = Zwitxt_titel & LoT_tmp & Absatz_normal
        End While
        LoT_tmp = ""
        ' Short phase, ended by the Description line. It usually collects a trailing empty line,
        ' which the cleanup below removes.
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_all Then Exit While
            If LoT_tmp = army_blue Then GoTo army_blue
            If LoT_tmp = army_red Then GoTo army_red
            If LoT_tmp = "Short" Then Exit While
            If LoT_tmp = "Description" Then Exit While
            Zwitxt_kurz = Zwitxt_kurz & LoT_tmp & Absatz_normal
        End While
        LoT_tmp = ""
        ' Description phase, ended by </ARMY> or by a marker. <ARMY NONE> falls through into the
        ' general section below.
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_all Then Exit While
            If LoT_tmp = army_blue Then GoTo army_blue
            If LoT_tmp = army_red Then GoTo army_red
            If LoT_tmp = army_end Then Exit While
            Zwitxt_beschreibung = Zwitxt_beschreibung & LoT_tmp & Absatz_normal
        End While
' General section: lines up to </ARMY>. The skip loop after it ignores lines until the next
' marker; a red marker or </ARMY> falls into the red section and a blue marker jumps to blue.
All:
        LoT_tmp = ""
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_end Then Exit While
            If LoT_tmp = army_blue Then GoTo army_blue
            If LoT_tmp = army_red Then GoTo army_red
            Zwitxt_army_all = Zwitxt_army_all & LoT_tmp & Absatz_normal
        End While
        LoT_tmp = ""
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_end Then Exit While
            If LoT_tmp = army_blue Then GoTo army_blue
            If LoT_tmp = army_red Then Exit While
        End While

' Red section up to </ARMY>. A blue or general marker inside switches to that section. The skip
' loop then waits for the blue marker and falls into the blue section, or jumps back to the
' general section.
army_red:
        LoT_tmp = ""
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_end Then Exit While
            If LoT_tmp = army_blue Then GoTo army_blue
            If LoT_tmp = army_all Then GoTo All
            Zwitxt_army_red = Zwitxt_army_red & LoT_tmp & Absatz_normal
        End While
        LoT_tmp = ""
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_end Then Exit While
            If LoT_tmp = army_blue Then Exit While
            If LoT_tmp = army_all Then GoTo All
        End While

' Blue section up to </ARMY>. The final skip loop has no exit and leaves only by jumping to
' another section, so the file close below is reached only at end of file.
army_blue:
        LoT_tmp = ""
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_end Then Exit While
            If LoT_tmp = army_red Then GoTo army_red
            If LoT_tmp = army_all Then GoTo All
            Zwitxt_army_blue = Zwitxt_army_blue & LoT_tmp & Absatz_normal
        End While
        LoT_tmp = ""
        While Not EOF(datNr)
            LoT_tmp = LineInput(datNr)
            If LoT_tmp = army_red Then GoTo army_red
            If LoT_tmp = army_all Then GoTo All
        End While
        FileClose(datNr)
        If Zwitxt_titel = "" Then
        Else
            Zwitxt_titel = Zwitxt_titel.Replace("Name ", "")
        End If
        If Zwitxt_kurz = "" Then
        Else
            ' Strips leftovers of the Short keyword. The last replace drops a doubled break, so Hi
            ' followed by two CR LF becomes Hi.
            Zwitxt_kurz = Zwitxt_kurz.Replace(Absatzdoppel & "Short" & Absatz_normal, "") 'evt. Umbruch
            Zwitxt_kurz = Zwitxt_kurz.Replace(Absatz_normal & "Short" & Absatz_normal, "")
            Zwitxt_kurz = Zwitxt_kurz.Replace("Short" & Absatz_normal, "")
            Zwitxt_kurz = Zwitxt_kurz.Replace(Absatz_normal & Absatz_normal, "") 'evt. Doppelumbruch
        End If
        If Zwitxt_beschreibung = "" Then
        Else
            ' Removes a Description keyword line that reached the text. Breaks inside the text are
            ' kept.
            Zwitxt_beschreibung = Zwitxt_beschreibung.Replace(Absatzdoppel & "Description" & Absatz_normal, "") 'evt. Umbruch
            Zwitxt_beschreibung = Zwitxt_beschreibung.Replace(Absatz_normal & "Description" & Absatz_normal, "")
            Zwitxt_beschreibung = Zwitxt_beschreibung.Replace("Description" & Absatz_normal, "")
        End If
        If Zwitxt_army_all = "" Then
        Else
            ' Removes marker lines that reached a section text. The longer forms go first so that
            ' the breaks around a marker go with it.
            Zwitxt_army_all = Zwitxt_army_all.Replace(Absatzdoppel & army_end & Absatz_normal, "") 'evt. Umbruch
            Zwitxt_army_all = Zwitxt_army_all.Replace(Absatzdoppel & army_all & Absatz_normal, "")
            Zwitxt_army_all = Zwitxt_army_all.Replace(Absatz_normal & army_end & Absatz_normal, "")
            Zwitxt_army_all = Zwitxt_army_all.Replace(Absatz_normal & army_all & Absatz_normal, "")
            Zwitxt_army_all = Zwitxt_army_all.Replace(army_end & Absatz_normal, "")
            Zwitxt_army_all = Zwitxt_army_all.Replace(army_all & Absatz_normal, "")
        End If
        If Zwitxt_army_red = "" Then
        Else
            Zwitxt_army_red = Zwitxt_army_red.Replace(Absatzdoppel & army_end & Absatz_normal, "") 'evt. Umbruch
            Zwitxt_army_red = Zwitxt_army_red.Replace(Absatzdoppel & army_red & Absatz_normal, "")
            Zwitxt_army_red = Zwitxt_army_red.Replace(Absatz_normal & army_end & Absatz_normal, "")
            Zwitxt_army_red = Zwitxt_army_red.Replace(Absatz_normal & army_red & Absatz_normal, "")
            Zwitxt_army_red = Zwitxt_army_red.Replace(army_end & Absatz_normal, "")
            Zwitxt_army_red = Zwitxt_army_red.Replace(army_red & Absatz_normal, "")
        End If
        If Zwitxt_army_blue = "" Then
        Else
            Zwitxt_army_blue = Zwitxt_army_blue.Replace(Absatzdoppel & army_end & Absatz_normal, "") 'evt. Umbruch
            Zwitxt_army_blue = Zwitxt_army_blue.Replace(Absatzdoppel & army_blue & Absatz_normal, "")
            Zwitxt_army_blue = Zwitxt_army_blue.Replace(Absatz_normal & army_end & Absatz_normal, "")
            Zwitxt_army_blue = Zwitxt_army_blue.Replace(Absatz_normal & army_blue & Absatz_normal, "")
            Zwitxt_army_blue = Zwitxt_army_blue.Replace(army_end & Absatz_normal, "")
            Zwitxt_army_blue = Zwitxt_army_blue.Replace(army_blue & Absatz_normal, "")
        End If
        Titel = Zwitxt_titel
        Kurz = Zwitxt_kurz
        Beschreibung = Zwitxt_beschreibung
        army_allg = Zwitxt_army_all
        army_blue_box = Zwitxt_army_blue
        army_red_box = Zwitxt_army_red
        ' Setting Text resets each box's Modified flag, so the TextChanged handlers do not mark
        ' freshly loaded text as unsaved.
        txt_mission_titel.Text = Titel
        txt_mission_kurz.Text = Kurz
        txt_mission_beschreibung.Text = Beschreibung
        txt_mission_allgemein.Text = army_allg
        txt_mission_blau.Text = army_blue_box
        txt_mission_rot.Text = army_red_box
        FileClose(datNr)
        File.Delete(tmpFn)
        ' The loaded path becomes the preferred save target.
        temp_prop_oe = Dateiname
        File_Name_Short = System.IO.Path.GetFileName(Dateiname)
        ' Example: brief_de.properties gives brief_de, which ends with _de and checks the German
        ' radio.
        File_Name_Short = File_Name_Short.Replace(".properties", "")
        ' The suffix is matched at the end of the name, where the save code writes it, and sets
        ' the language radio, which the save code uses to pick the suffix it writes.
        If File_Name_Short.EndsWith("_de") Then
            radio_deutsch.Checked = True
        ElseIf File_Name_Short.EndsWith("_en") Then
            radio_englisch.Checked = True
        ElseIf File_Name_Short.EndsWith("_ru") Then
            radio_russisch.Checked = True
        ElseIf File_Name_Short.EndsWith("_fr") Then
            radio_franzoesisch.Checked = True
        Else
            radio_neutral.Checked = True
        End If
        Me.Text = File_Name_Short
        Me.Show()
    End Sub

    ''' <summary>
    ''' Prepares a form for a new briefing. Only the title box is cleared here, and no path is set,
    ''' so the first plain save opens the save dialog. Example: DokumentNr 3 gives the caption Neue
    ''' Propertie 3.
    ''' </summary>
    Public Sub NeuesTextdokument(ByVal DokumentNr As Integer)
        txt_mission_titel.Text = Nothing
        Me.Text = "Neue Propertie " & DokumentNr
        Me.Show()
    End Sub

    ''' <summary>
    ''' The box offers only Yes and No, and e.Cancel is never set, so the window always closes; Yes
    ''' saves first. A path string is passed as sender, which the save handlers do not read.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        ' A user edit in any one of the six boxes is enough to ask.
        If txt_mission_kurz.Modified = True Or _
        txt_mission_titel.Modified = True Or _
        txt_mission_beschreibung.Modified = True Or _
        txt_mission_blau.Modified = True Or _
        txt_mission_rot.Modified = True Or _
        txt_mission_allgemein.Modified = True Then
            Dim Antwort = MsgBox("Die Datei " & Me.Text & " wurde noch nicht gespeichert. Jetzt nachholen?", MsgBoxStyle.YesNo, "Datei wurde Geändert!")
            Dim temp_prop As String
            ' The target is chosen the same way as in the save handlers: with a known path a plain
            ' save writes there, otherwise save-as asks for a name.
            If temp_prop_oe <> "" Then
                temp_prop = temp_prop_oe
            Else
                temp_prop = temp_prop_s
            End If
            If Antwort = MsgBoxResult.Yes Then
                If temp_prop <> "" Then
                    Call mnu_speichern_Click(temp_prop, e)
                    frm_mdiCalleFen.mnu_linie_2.Visible = False
                Else
                    Call mnu_speichern_unter_Click(temp_prop, e)
                    frm_mdiCalleFen.mnu_linie_2.Visible = False
                End If
            End If
        End If
    End Sub

''' <summary>
''' Plain save. It writes to temp_prop_oe, or to temp_prop_s if temp_prop_oe is empty, and asks for
''' a name only when that path is not an existing file. It builds the same text as save-as and then
''' clears the unsaved markers. The sender argument is not read, so callers may pass anything.
''' </summary>
Private Sub mnu_speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_speichern.Click, strip_save.Click
    Dim temp_prop$
    If temp_prop_oe <> "" Then
        temp_prop = temp_prop_oe
    Else
        temp_prop = temp_prop_s
    End If
    With Speichern
        ' An existing file is overwritten without a prompt. The dialog, with its overwrite prompt,
        ' appears only for a target that does not exist yet.
        If File.Exists(temp_prop) Then
            GoTo weiter
        Else
            .CheckPathExists = True
            .OverwritePrompt = True
            .DefaultExt = "*.properties"
            .Filter = "Properties-Dateien (*.properties)|*.properties"
            .InitialDirectory = My.Application.WorkDirectory
            .RestoreDirectory = True
            Dim Antwort = .ShowDialog
            If Antwort = DialogResult.Cancel Then Exit Sub
            temp_prop = .FileName
        End If
weiter:
        Titel = txt_mission_titel.Text
        Kurz = txt_mission_kurz.Text
        ' The description starts with the Creator line and two escaped breaks. The load removes
        ' them again.
        Beschreibung = Creator & Absatz_neu & Absatz_neu & _
                        txt_mission_beschreibung.Text & _
                       Absatz_neu
        army_allg = txt_mission_allgemein.Text
        army_blue_box = txt_mission_blau.Text
        army_red_box = txt_mission_rot.Text
        ' Sections are appended in a fixed order, general then blue then red. Each starts with an
        ' escaped break and its marker, and each ends with </ARMY>; an empty box writes no
        ' section. Example: general X and blue Y give \n<ARMY NONE>\nX</ARMY>\n<ARMY
        ' BLUE>\nY</ARMY>.
        If army_allg <> "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_all & Absatz_neu & _
                           army_allg & _
                           army_end
        End If
        If army_blue_box <> "" And army_red_box <> "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_blue & Absatz_neu & _
                                      army_blue_box & _
                           army_end & _
                           army_red & Absatz_neu & _
                                      army_red_box & _
                           army_end
        End If
        If army_blue_box <> "" And army_red_box = "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_blue & Absatz_neu & _
                                       army_blue_box & _
                           army_end
        End If
        If army_red_box <> "" And army_blue_box = "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_red & Absatz_neu & _
                                      army_red_box & _
                           army_end
        End If
        ' Real breaks from the boxes become escaped ones, first CR LF and then any bare LF, and
        ' four escaped breaks in a row shrink to two. Example: A, CR LF, B becomes A\nB.
        Beschreibung = Beschreibung.Replace(Absatz_normal, Absatz_neu)
        Beschreibung = Beschreibung.Replace(Absatzdoppel, Absatz_neu)
        Beschreibung = Beschreibung.Replace(Absatz_neu & Absatz_neu & Absatz_neu & Absatz_neu, Absatz_neu & Absatz_neu)
        Beschreibung = Beschreibung.Replace(Absatz_lf, Absatz_neu)
        ' In the short text, CR LF breaks become escaped breaks, and four escaped breaks in a row
        ' shrink to one.
        Kurz = Kurz.Replace(Absatz_normal, Absatz_neu)
        Kurz = Kurz.Replace(Absatzdoppel, Absatz_neu)
        Kurz = Kurz.Replace(Absatz_neu & Absatz_neu & Absatz_neu & Absatz_neu, Absatz_neu)
        ' Short text and title must stay on one file line, so their line breaks are removed rather
        ' than escaped. Under Mono the title box keeps the CRLF breaks it was filled with.
        Kurz = Kurz.Replace(Absatz_lf, "")
        Titel = Titel.Replace(Absatz_normal, "").Replace(Absatz_lf, "")
        ' The file text has three lines, Name, Short and Description, each ended by CR LF. All
        ' section content sits inline on the Description line.
        Komplett = "Name " & Titel & Absatz_normal & _
                   "Short " & Kurz & Absatz_normal & _
                   "Description " & Beschreibung & Absatz_normal
        Komplett = Komplett.Replace(Absatzdoppel & "Short", Absatz_normal & "Short")
        Komplett = Komplett.Replace(Absatzdoppel, Absatz_normal)
        Komplett = Komplett.Replace(Absatzdoppel, Absatz_normal)
        ' </ARMY> is joined directly to whatever follows, and a double escaped break before a
        ' marker shrinks to one. The Creator line then gets one more escaped break.
        Komplett = Komplett.Replace(army_end & Absatz_neu & Absatz_neu, army_end)
        Komplett = Komplett.Replace(army_end & Absatz_neu, army_end)
        Komplett = Komplett.Replace(Absatz_neu & Absatz_neu & "<", Absatz_neu & "<")
        Komplett = Komplett.Replace(Creator, Creator & Absatz_neu)
        ' Escapes the umlauts, ß and the degree sign after all break handling is done, as the
        ' reverse of the load's mapping.
        Komplett = Komplett.Replace(AE, AE_sonder)
        Komplett = Komplett.Replace(OE, OE_sonder)
        Komplett = Komplett.Replace(UE, UE_sonder)
        Komplett = Komplett.Replace(a_e, a_e_sonder)
        Komplett = Komplett.Replace(o_e, o_e_sonder)
        Komplett = Komplett.Replace(u_e, u_e_sonder)
        Komplett = Komplett.Replace(ss, ss_sonder)
        Komplett = Komplett.Replace(grad, grad_zeichen_sonder)
        ' Any language suffix is removed, then the suffix of the checked radio is added. Example:
        ' brief_en.properties with the German radio checked becomes brief_de.properties. With the
        ' neutral radio the file is written without a suffix.
        temp_prop = temp_prop.Replace("_de.properties", ".properties")
        temp_prop = temp_prop.Replace("_en.properties", ".properties")
        temp_prop = temp_prop.Replace("_fr.properties", ".properties")
        temp_prop = temp_prop.Replace("_ru.properties", ".properties")
        If radio_neutral.Checked = False Then
            If radio_deutsch.Checked = True Then
                temp_prop = temp_prop.Replace(".properties", "_de.properties")
                My.Computer.FileSystem.WriteAllText(temp_prop, Komplett, False, Encoding.Default)
            End If
            If radio_englisch.Checked = True Then
                temp_prop = temp_prop.Replace(".properties", "_en.properties")
                My.Computer.FileSystem.WriteAllText(temp_prop, Komplett, False, Encoding.Default)
            End If
            If radio_franzoesisch.Checked = True Then
                temp_prop = temp_prop.Replace(".properties", "_fr.properties")
                My.Computer.FileSystem.WriteAllText(temp_prop, Komplett, False, Encoding.Default)
            End If
            If radio_russisch.Checked = True Then
                temp_prop = temp_prop.Replace(".properties", "_ru.properties")
                My.Computer.FileSystem.WriteAllText(temp_prop, Komplett, False, Encoding.Default)
            End If
        Else
            My.Computer.FileSystem.WriteAllText(temp_prop, Komplett, False, Encoding.Default)
        End If
        ' After a plain save, temp_prop_s holds only the short name, for example brief_de, and
        ' temp_prop_oe is left unchanged.
        File_Name_Short = System.IO.Path.GetFileName(temp_prop)
        temp_prop_s = File_Name_Short.Replace(".properties", "")
    End With
    ' Caption, colour, Modified flags and save button are reset, so the form no longer shows
    ' unsaved edits.
    Me.Text = temp_prop_s
    Me.BackColor = cur_color
    Me.Refresh()
    txt_mission_allgemein.Modified = False
    txt_mission_beschreibung.Modified = False
    txt_mission_blau.Modified = False
    txt_mission_kurz.Modified = False
    txt_mission_rot.Modified = False
    txt_mission_titel.Modified = False
    strip_sp.Enabled = False
End Sub

''' <summary>
''' Save-as always asks for a target and builds the same file text as the plain save. It writes the
''' file with the language suffix, makes the new path the form's save target, and offers frm_mission
''' to attach a mission file. Cancelling the dialog leaves the file, the path fields and the unsaved
''' markers as they were.
''' </summary>
Private Sub mnu_speichern_unter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_speichern_unter.Click, strip_save_as.Click
    Dim Fertig As String
    Dim Dateiname As String
    Titel = txt_mission_titel.Text
    Kurz = txt_mission_kurz.Text
    Beschreibung = Creator & Absatz_neu & Absatz_neu & _
                    txt_mission_beschreibung.Text & _
                   Absatz_neu
    army_allg = txt_mission_allgemein.Text
    army_blue_box = txt_mission_blau.Text
    army_red_box = txt_mission_rot.Text
    With Speichern
        .CheckPathExists = True
        .OverwritePrompt = True
        .DefaultExt = "*.properties"
        .Filter = "Properties-Dateien (*.properties)|*.properties"
        .InitialDirectory = My.Application.WorkDirectory
        .RestoreDirectory = True
        Dim Antwort = .ShowDialog
        If Antwort = DialogResult.Cancel Then Exit Sub
        ' These section and escaping steps match the plain save step for step. The load expects
        ' exactly this layout, so both handlers must change together.
        If army_allg <> "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_all & Absatz_neu & _
                           army_allg & _
                           army_end
        End If
        If army_blue_box <> "" And army_red_box <> "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_blue & Absatz_neu & _
                                        army_blue_box & _
                           army_end & _
                           army_red & Absatz_neu & _
                                        army_red_box & _
                           army_end
        End If
        If army_blue_box <> "" And army_red_box = "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_blue & Absatz_neu & _
                                        army_blue_box & _
                           army_end
        End If
        If army_red_box <> "" And army_blue_box = "" Then
            Beschreibung = Beschreibung & Absatz_neu & _
                           army_red & Absatz_neu & _
                                        army_red_box & _
                           army_end
        End If
        Beschreibung = Beschreibung.Replace(Absatz_normal, Absatz_neu)
        Beschreibung = Beschreibung.Replace(Absatzdoppel, Absatz_neu)
        Beschreibung = Beschreibung.Replace(Absatz_neu & Absatz_neu & Absatz_neu & Absatz_neu, Absatz_neu & Absatz_neu)
        Beschreibung = Beschreibung.Replace(Absatz_lf, Absatz_neu)
        Kurz = Kurz.Replace(Absatz_normal, Absatz_neu)
        Kurz = Kurz.Replace(Absatzdoppel, Absatz_neu)
        Kurz = Kurz.Replace(Absatz_neu & Absatz_neu & Absatz_neu & Absatz_neu, Absatz_neu)
        Kurz = Kurz.Replace(Absatz_lf, "")
        Titel = Titel.Replace(Absatz_normal, "").Replace(Absatz_lf, "")
        Komplett = "Name " & Titel & Absatz_normal & _
                          "Short " & Kurz & Absatz_normal & _
                          "Description " & Beschreibung & Absatz_normal
        Komplett = Komplett.Replace(Absatzdoppel & "Short", Absatz_normal & "Short")
        Komplett = Komplett.Replace(Absatzdoppel, Absatz_normal)
        Komplett = Komplett.Replace(Absatzdoppel, Absatz_normal)
        Komplett = Komplett.Replace(army_end & Absatz_neu & Absatz_neu, army_end)
        Komplett = Komplett.Replace(army_end & Absatz_neu, army_end)
        Komplett = Komplett.Replace(Absatz_neu & Absatz_neu & "<", Absatz_neu & "<")
        Komplett = Komplett.Replace(Creator, Creator & Absatz_neu)
        Komplett = Komplett.Replace(AE, AE_sonder)
        Komplett = Komplett.Replace(OE, OE_sonder)
        Komplett = Komplett.Replace(UE, UE_sonder)
        Komplett = Komplett.Replace(a_e, a_e_sonder)
        Komplett = Komplett.Replace(o_e, o_e_sonder)
        Komplett = Komplett.Replace(u_e, u_e_sonder)
        Komplett = Komplett.Replace(ss, ss_sonder)
        Komplett = Komplett.Replace(grad, grad_zeichen_sonder)
        ' The suffix is applied to the dialog's FileName itself, so every later read of
        ' Speichern.FileName sees the suffixed path.
        Speichern.FileName = Speichern.FileName.Replace("_de.properties", ".properties")
        Speichern.FileName = Speichern.FileName.Replace("_en.properties", ".properties")
        Speichern.FileName = Speichern.FileName.Replace("_fr.properties", ".properties")
        Speichern.FileName = Speichern.FileName.Replace("_ru.properties", ".properties")
        If radio_neutral.Checked = False Then
            If radio_deutsch.Checked = True Then
                Speichern.FileName = Speichern.FileName.Replace(".properties", "_de.properties")
                My.Computer.FileSystem.WriteAllText(Speichern.FileName, Komplett, False, Encoding.Default)
            End If
            If radio_englisch.Checked = True Then
                Speichern.FileName = Speichern.FileName.Replace(".properties", "_en.properties")
                My.Computer.FileSystem.WriteAllText(Speichern.FileName, Komplett, False, Encoding.Default)
            End If
            If radio_franzoesisch.Checked = True Then
                Speichern.FileName = Speichern.FileName.Replace(".properties", "_fr.properties")
                My.Computer.FileSystem.WriteAllText(Speichern.FileName, Komplett, False, Encoding.Default)
            End If
            If radio_russisch.Checked = True Then
                Speichern.FileName = Speichern.FileName.Replace(".properties", "_ru.properties")
                My.Computer.FileSystem.WriteAllText(Speichern.FileName, Komplett, False, Encoding.Default)
            End If
        Else
            My.Computer.FileSystem.WriteAllText(Speichern.FileName, Komplett, False, Encoding.Default)
        End If
    End With
    ' Unlike the plain save, this keeps the full path. The saved file is also the one that the
    ' save handlers now prefer, so a plain save after this writes to it.
    temp_prop_s = Speichern.FileName
    temp_prop_oe = Speichern.FileName
    File_Name_Short = System.IO.Path.GetFileName(Speichern.FileName)
    File_Name_Short = File_Name_Short.Replace(".properties", "")
    ' After frm_mission closes, a non-empty misDat is taken as the path of a mission file.
    ' That file is copied next to the saved briefing, overwriting any file of the same name.
    ' The picker's shared fields are set back first, as it expects them on entry: no map yet,
    ' and the program folder that holds karten\.
    frm_mission.misDat = ""
    frm_mission.misDatPfad = My.Application.Info.DirectoryPath
    frm_mission.ShowDialog(Me)
    Fertig = frm_mission.misDat
    Dateiname = Speichern.FileName
    ' The mission file gets the briefing's name, with any language suffix and .properties replaced
    ' by .mis. Example: brief_de.properties gives brief.mis, so all language versions of a
    ' briefing use one mission file name.
    Dateiname = Dateiname.Replace("_de.properties", ".mis")
    Dateiname = Dateiname.Replace("_en.properties", ".mis")
    Dateiname = Dateiname.Replace("_fr.properties", ".mis")
    Dateiname = Dateiname.Replace("_ru.properties", ".mis")
    Dateiname = Dateiname.Replace(".properties", ".mis")
    If Fertig = "" Then
    Else
        File.Copy(Fertig, Dateiname, True)
        ' Clears the path that the picker left on the clipboard.
        Clipboard.Clear()
    End If
    Me.Text = File_Name_Short
    Me.BackColor = cur_color
    txt_mission_allgemein.Modified = False
    txt_mission_beschreibung.Modified = False
    txt_mission_blau.Modified = False
    txt_mission_kurz.Modified = False
    txt_mission_rot.Modified = False
    txt_mission_titel.Modified = False
    strip_sp.Enabled = False
End Sub

    ''' <summary>
    ''' Modified is true only after user typing, not after Text is set in code. So only real edits
    ''' turn the form red and enable the save button.
    ''' </summary>
    Private Sub txt_mission_titel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mission_titel.TextChanged
        If txt_mission_titel.Modified = True Then
            Me.BackColor = Drawing.Color.Red
            strip_sp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same unsaved marker as for the title box; the other section boxes below do the same.
    ''' </summary>
    Private Sub txt_mission_kurz_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_mission_kurz.TextChanged
        If txt_mission_kurz.Modified = True Then
            Me.BackColor = Drawing.Color.Red
            strip_sp.Enabled = True
        End If
    End Sub

    Private Sub txt_mission_beschreibung_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_mission_beschreibung.TextChanged
        If txt_mission_beschreibung.Modified = True Then
            Me.BackColor = Drawing.Color.Red
            strip_sp.Enabled = True
        End If
    End Sub

    Private Sub txt_mission_allgemein_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_mission_allgemein.TextChanged
        If txt_mission_allgemein.Modified = True Then
            Me.BackColor = Drawing.Color.Red
            strip_sp.Enabled = True
        End If
    End Sub

    Private Sub txt_mission_blau_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_mission_blau.TextChanged
        If txt_mission_blau.Modified = True Then
            Me.BackColor = Drawing.Color.Red
            strip_sp.Enabled = True
        End If
    End Sub

    Private Sub txt_mission_rot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_mission_rot.TextChanged
        If txt_mission_rot.Modified = True Then
            Me.BackColor = Drawing.Color.Red
            strip_sp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Passes the chosen path as sender. mnu_speichern_Click chooses its target again itself.
    ''' </summary>
    Private Sub strip_sp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_sp.Click
        Dim temp_prop$
        If temp_prop_oe <> "" Then
            temp_prop = temp_prop_oe
        Else
            temp_prop = temp_prop_s
        End If
        Call mnu_speichern_Click(temp_prop, e)
    End Sub

    ''' <summary>
    ''' Same path choice as the plain save button. Save-as ignores it and asks for a target anyway.
    ''' </summary>
    Private Sub strip_sp_unter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_sp_unter.Click
        Dim temp_prop As String
        If temp_prop_oe <> "" Then
            temp_prop = temp_prop_oe
        Else
            temp_prop = temp_prop_s
        End If
        Call mnu_speichern_unter_Click(temp_prop, e)
    End Sub

    ''' <summary>
    ''' A language change alters the file name a save writes, so it enables the save button. It sets
    ''' no Modified flag, so closing after only a language change does not ask to save. It also
    ''' fires when TextdokumentÖffnen checks a radio from the file name.
    ''' </summary>
    Private Sub radio_neutral_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_neutral.CheckedChanged
        strip_sp.Enabled = True
    End Sub

    Private Sub radio_deutsch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_deutsch.CheckedChanged
        strip_sp.Enabled = True
    End Sub

    Private Sub radio_englisch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_englisch.CheckedChanged
        strip_sp.Enabled = True
    End Sub

    Private Sub radio_franzoesisch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_franzoesisch.CheckedChanged
        strip_sp.Enabled = True
    End Sub

    Private Sub radio_russisch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_russisch.CheckedChanged
        strip_sp.Enabled = True
    End Sub

    ''' <summary>
    ''' The edit commands are sent as key strokes to the focused control, so they act on whichever
    ''' text box is active.
    ''' </summary>
    Private Sub strip_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_copy.Click, mnu_copy.Click
        SendKeys.Send("^C")
    End Sub

    Private Sub strip_cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_cut.Click, mnu_cut.Click
        SendKeys.Send("^C")
        SendKeys.Send("^X")
    End Sub

    Private Sub strip_paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_paste.Click, mnu_paste.Click
        SendKeys.Send("^V")
    End Sub

    Private Sub strip_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_del.Click, mnu_delete.Click
        SendKeys.Send("^X")
    End Sub

    Private Sub strip_undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_undo.Click
        SendKeys.Send("^Z")
    End Sub

    ''' <summary>
    ''' Closing goes through OnClosing, which asks whether to save any user edits.
    ''' </summary>
    Private Sub mnu_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs inside MyBase.OnLoad, before the registry keys are read.
    ''' </summary>
    Private Sub frm_editor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lbl_copy.Text = My.Settings.Copyright
        lbl_copy.Text = lbl_copy.Text.Replace("(c)", "©")
    End Sub

    ''' <summary>
    ''' The context menu entries reuse the toolbar handlers, so both give the same key strokes.
    ''' </summary>
    Private Sub context_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles context_copy.Click
        strip_copy_Click(sender, e)
    End Sub

    Private Sub context_cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles context_cut.Click
        strip_cut_Click(sender, e)
    End Sub

    Private Sub context_paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles context_paste.Click
        strip_paste_Click(sender, e)
    End Sub

    Private Sub context_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles context_del.Click
        strip_del_Click(sender, e)
    End Sub

    Private Sub context_undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles context_undo.Click
        strip_undo_Click(sender, e)
    End Sub
End Class
