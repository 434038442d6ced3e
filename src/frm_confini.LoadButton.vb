' Loads a sectioned INI-style configuration file that the user picks, and splits it into 25 text
' blocks, one per section, each shown in its own text box on the form. The click handler first
' resets every text box and every form-level container string. It then reads the file line by line
' and routes each line with GoTo jumps between 25 labelled read loops. A line equal to one of the
' section header fields switches to that section's loop, and any other line is appended to the
' current section's container with Absatz in front. At end of input, control falls through the
' remaining loops to a block that copies all containers into the text boxes and closes the
' streams.
Imports System.IO
Imports System.Text

Partial Public Class frm_confini
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole parse runs synchronously inside this event handler. The form-level fields
    ''' Conf_O_name, Conf_zwitxt and the container_ strings are its working state, so after it
    ''' returns they still hold the values from the last file loaded.
    ''' </summary>
    Private Sub btn_confini_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_confini_load.Click
        ' The dialog is set up again on every click, so any change made to these Conf_open
        ' settings between loads is replaced here before the dialog opens.
        With Conf_open
            ' With both checks on, the dialog will not accept a typed name for a file or folder
            ' that does not exist. The FileStream opened with FileMode.Open below therefore gets a
            ' path that existed when the dialog closed.
            .CheckFileExists = True
            .CheckPathExists = True

            ' DefaultExt is added when the typed name has no extension. Here it is the compound
            ' text conf.ini, so typing settings makes the dialog look for settings.conf.ini.
            .DefaultExt = "conf.ini"
            ' There is only one filter entry, so the list shows files whose names end in .ini, and
            ' that includes names ending in conf.ini.
            .Filter = "INI-Dateien (*.ini)|*.ini"
            ' CStr converts whatever My.Application.WorkDirectory returns into the string that
            ' InitialDirectory expects, so each browse starts in that folder.
            .InitialDirectory = CStr(My.Application.WorkDirectory)
            ' RestoreDirectory resets the process's current directory after the dialog closes.
            ' Browsing to another folder therefore does not change how later relative paths
            ' resolve.
            .RestoreDirectory = True
        End With
        ' On Cancel the handler leaves before anything is cleared, so the previously loaded text
        ' stays in every box. Any other result continues with the load of the chosen file.
        If Conf_open.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' All 25 boxes are emptied at this point, and each one is assigned again from its matching
        ' container after the last read loop ends.
        txt_chat.Text = ""
        txt_console.Text = ""
        txt_conf_net.Text = ""
        txt_dgen.Text = ""
        txt_game.Text = ""
        txt_glprovider.Text = ""
        txt_glproviders.Text = ""
        txt_hookview.Text = ""
        txt_hookviewconfig.Text = ""
        txt_hookviewfly.Text = ""
        txt_hotkeybuilder.Text = ""
        txt_hotkeyconsole.Text = ""
        txt_hotkeygame.Text = ""
        txt_hotkeygui.Text = ""
        txt_il2.Text = ""
        txt_maxlag.Text = ""
        txt_mousexyz.Text = ""
        txt_mousexyzconfig.Text = ""
        txt_renderdirectx.Text = ""
        txt_renderopengl.Text = ""
        txt_rts.Text = ""
        txt_rtsjoystick.Text = ""
        txt_rtsmouse.Text = ""
        txt_sound.Text = ""
        txt_window.Text = ""
        ' The containers must start empty because every section loop only appends to them. Without
        ' this reset, a second load would put the new file's lines after the previous file's text.
        ' It also means that a section missing from the file ends up as an empty string and leaves
        ' its text box empty.
        container_chat = ""
        container_console = ""
        container_net = ""
        container_dgen = ""
        container_game = ""
        container_glprovider = ""
        container_glproviders = ""
        container_hookview = ""
        container_hookviewconfig = ""
        container_hookviewflyconfig = ""
        container_hotkeybuilder = ""
        container_hotkeyconsole = ""
        container_hotkeygame = ""
        container_hotkeygui = ""
        container_il2 = ""
        container_maxlag = ""
        container_mousexyz = ""
        container_mousexyzconfig = ""
        container_renderdirectx = ""
        container_renderopengl = ""
        container_rts = ""
        container_rtsjoystick = ""
        container_rtsmouse = ""
        container_sound = ""
        container_window = ""
        ' The chosen path is stored in the form-level field Conf_O_name, so it stays available
        ' after this handler has returned.
        Conf_O_name = Conf_open.FileName
        ' FileMode.Open needs an existing file, and FileAccess.Read opens it for reading only. If
        ' opening fails, for example because the file was removed after the dialog closed, the
        ' exception leaves this handler with the boxes and containers already cleared.
        Dim FS As New FileStream(Conf_O_name, FileMode.Open, FileAccess.Read)
        ' On .NET Framework, Encoding.Default decodes with the system's active ANSI code page. A
        ' byte-order mark at the start of the file is still detected by this StreamReader
        ' constructor and takes precedence over that choice.
        Dim SR As New StreamReader(FS, System.Text.Encoding.Default)
' Parsing starts in the il2 section, so every line before the first recognised header is collected
' into container_il2. All 25 loops have the same shape: read one line, jump to another label if
' the line is a header, otherwise append it. A loop is entered either by a GoTo from a header line
' or by falling through when the loop above it has reached end of file.
lbl_il2:
        ' Peek returns -1 when no characters are left, so this condition ends the loop exactly at
        ' end of file. A line is read only while at least one character remains, so ReadLine here
        ' always returns a string and never Nothing.
        Do While SR.Peek() > -1
            ' Conf_zwitxt is a form-level field shared by all 25 loops. Between reads it holds the
            ' line currently being classified.
            Conf_zwitxt = ""
            ' ReadLine removes the CR, LF or CRLF line ending, so a header can match without it.
            ' Leading or trailing spaces and tabs stay in the text, and a header line with such
            ' spaces is treated as ordinary content.
            Conf_zwitxt = SR.ReadLine
            ' The whole line is compared with each header field in turn, using Select Case string
            ' equality under the project's Option Compare setting. The first matching Case wins,
            ' so the order of the Case clauses matters only if two header fields hold the same
            ' text. This Select has no Case for il2 itself, so a repeated il2 header falls to Case
            ' Else.
            Select Case Conf_zwitxt
                ' A GoTo leaves the Do loop without testing its condition again. The header line
                ' that caused the jump is not stored in any container.
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                ' The header field conf_net leads to the label lbl_net. That section's lines are
                ' collected in container_net and end up in txt_conf_net, so the four names do not
                ' share one spelling.
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                ' Everything that is not another section's header belongs to il2, including blank
                ' lines, comment lines and an il2 header read while already in this section.
                Case Else
                    ' Absatz is written before each line, not after it. For example, lines x and y
                    ' give Absatz & x & Absatz & y, and txt_il2 later receives that string
                    ' exactly.
                    container_il2 = container_il2 & Absatz & Conf_zwitxt
                    ' Replace runs over the entire accumulated container after every append and
                    ' removes each occurrence of Absatz followed by the il2 header text. For
                    ' example, if the file begins with the il2 header, the container becomes
                    ' Absatz & il2 and this step turns it back into an empty string.
                    container_il2 = container_il2.Replace(Absatz & il2, "")
                    ' The creator line that the save writes first is removed the same way.
                    container_il2 = container_il2.Replace(Absatz & Creator, "")
            End Select
        Loop
' Entered on a window header, or by falling through when the il2 loop reaches end of file; in that
' case Peek already returns -1 here and in every loop below. Example: lines x, window header, w=1,
' sound header, v=2 give container_il2 = Absatz & x, container_window = Absatz & w=1 and
' container_sound = Absatz & v=2. The last Peek then ends the sound loop, and rts through dgen end
' at once, reaching the copy block.
lbl_window:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            ' Unlike the il2 loop, this Select lists il2 but not window. A second window header
            ' met inside this section is therefore stored in container_window as an ordinary line
            ' and is not removed afterwards.
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' If the file has two window sections, the jump back to lbl_window appends the
                    ' second block after the first. Containers are reset only once, before parsing
                    ' starts.
                    container_window = container_window & Absatz & Conf_zwitxt
            End Select
        Loop
' Collects the lines after the glprovider header until another header appears. Because headers
' must equal the whole line, the glprovider and glproviders headers are told apart even though one
' name begins with the other.
lbl_glprovider:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Lines gathered here reach txt_glprovider only after the final loop ends; the
                    ' text box is not updated while reading.
                    container_glprovider = container_glprovider & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the lines after the glproviders header. This Select has no glproviders Case, so that
' header repeated inside the section becomes content of container_glproviders.
lbl_glproviders:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' When this loop reaches end of file, control passes through the net loop and
                    ' every later loop without reading. Each of them sees Peek return -1
                    ' immediately.
                    container_glproviders = container_glproviders & Absatz & Conf_zwitxt
            End Select
        Loop
' Entered through the conf_net Case in the other loops. This is the only section whose header
' field name differs from its label's name.
lbl_net:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Each net line is added with Absatz in front, so a net block of three lines
                    ' adds three Absatz separators and no trailing one.
                    container_net = container_net & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the maxlag section. Like every loop except il2, it keeps a repeated own header as
' content, because its own Case is absent and nothing removes it.
lbl_maxlag:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' A later maxlag header elsewhere in the file jumps back here, and its lines
                    ' continue this container after the earlier block.
                    container_maxlag = container_maxlag & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the chat section. Reaching this label by falling through means the file has ended, since
' none of these loops has an exit other than a GoTo or a false Peek test.
lbl_chat:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Blank lines inside the chat block are kept, each adding Absatz followed by
                    ' an empty string.
                    container_chat = container_chat & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the game section. The game and hotkeygame headers are separate Case values, so only a
' line equal to the game field's whole text starts this block.
lbl_game:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The collected game lines are copied into txt_game in the final block.
                    container_game = container_game & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hotkeygame section. Its Select lists game and hotkeygui but not hotkeygame, so a
' duplicate of this header stays as content.
lbl_hotkeygame:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Everything up to the next recognised header is appended here, including
                    ' lines that merely contain a header name as part of longer text.
                    container_hotkeygame = container_hotkeygame & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hotkeygui section. Moving to another section is a plain jump, so after a header,
' collection continues in that section's loop and no lines are lost.
lbl_hotkeygui:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The hotkeygui text reaches txt_hotkeygui in the copy block after the dgen
                    ' loop.
                    container_hotkeygui = container_hotkeygui & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hookviewflyconfig section. Its container is container_hookviewflyconfig, but the box
' that displays it is txt_hookviewfly.
lbl_hookviewflyconfig:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Lines are appended unchanged apart from the Absatz prefix; the key=value
                    ' text is not split or checked in this handler.
                    container_hookviewflyconfig = container_hookviewflyconfig & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hookview section. Exact whole-line matching keeps it apart from the hookviewconfig
' and hookviewflyconfig headers.
lbl_hookview:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Repeated hookview blocks are joined in file order, because a jump back here
                    ' continues appending to the same container.
                    container_hookview = container_hookview & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hookviewconfig section. Like the other loops, it starts with a Peek test, so
' entering it at end of file reads nothing.
lbl_hookviewconfig:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The text collected here is shown in txt_hookviewconfig once parsing is
                    ' complete.
                    container_hookviewconfig = container_hookviewconfig & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hotkeybuilder section. Its Select covers all 24 other header fields and leaves out
' hotkeybuilder itself.
lbl_hotkeybuilder:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Any line that is not one of those 24 headers is added here, so a header with
                    ' a typing error is also stored as content of this section.
                    container_hotkeybuilder = container_hotkeybuilder & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the mousexyz section. The separate mousexyzconfig Case ensures that the longer header
' switches sections instead of being stored here.
lbl_mousexyz:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The mousexyz lines are copied to txt_mousexyz in the final block.
                    container_mousexyz = container_mousexyz & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the mousexyzconfig section. A mousexyz header inside this block jumps back to
' lbl_mousexyz and continues that container.
lbl_mousexyzconfig:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The mousexyzconfig lines keep their file order, each preceded by Absatz.
                    container_mousexyzconfig = container_mousexyzconfig & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the hotkeyconsole section. The hotkeyconsole and console headers are distinct Case
' values, so each switches to its own loop.
lbl_hotkeyconsole:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Text collected here appears in txt_hotkeyconsole after all loops have
                    ' finished.
                    container_hotkeyconsole = container_hotkeyconsole & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the console section. Its own header is absent from this Select, so a second console
' header inside the block is kept as a line.
lbl_console:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The console lines reach txt_console only after the dgen loop ends.
                    container_console = container_console & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the sound section. Falling through at end of file from here passes the rts, rtsmouse,
' rtsjoystick, renderdirectx, renderopengl and dgen loops without reading.
lbl_sound:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The sound lines are appended with Absatz in front and shown in txt_sound at
                    ' the end.
                    container_sound = container_sound & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the rts section. The rtsmouse and rtsjoystick headers must match their own fields
' exactly, so they switch sections and are never treated as rts content.
lbl_rts:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Later rts blocks in the same file continue this container after the earlier
                    ' ones.
                    container_rts = container_rts & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the rtsmouse section. The rts header inside it jumps back to lbl_rts, so sections can
' alternate any number of times.
lbl_rtsmouse:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The rtsmouse text is copied into txt_rtsmouse in the final block.
                    container_rtsmouse = container_rtsmouse & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the rtsjoystick section, with all other 24 headers causing a jump and its own header
' kept as content.
lbl_rtsjoystick:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' Lines collected here end up in txt_rtsjoystick once parsing stops.
                    container_rtsjoystick = container_rtsjoystick & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the renderdirectx section. At end of file this loop falls through to the renderopengl
' and dgen loops, both of which end at once.
lbl_renderdirectx:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderopengl
                    GoTo lbl_renderopengl
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The renderdirectx lines reach txt_renderdirectx after the last loop.
                    container_renderdirectx = container_renderdirectx & Absatz & Conf_zwitxt
            End Select
        Loop
' Gathers the renderopengl section. The next loop is the last one, so falling through from here
' goes straight to the dgen loop and then to the copy block.
lbl_renderopengl:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case dgen
                    GoTo lbl_dgen
                Case Else
                    ' The renderopengl text is shown in txt_renderopengl once the copy block runs.
                    container_renderopengl = container_renderopengl & Absatz & Conf_zwitxt
            End Select
        Loop
' The last read loop in the file. The end of this loop is the only way out of the parse, so every
' load reaches the copy block from here, whichever section held the final line.
lbl_dgen:
        Do While SR.Peek() > -1
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            Select Case Conf_zwitxt
                Case il2
                    GoTo lbl_il2
                Case window
                    GoTo lbl_window
                Case glprovider
                    GoTo lbl_glprovider
                Case glproviders
                    GoTo lbl_glproviders
                Case conf_net
                    GoTo lbl_net
                Case maxlag
                    GoTo lbl_maxlag
                Case chat
                    GoTo lbl_chat
                Case game
                    GoTo lbl_game
                Case hotkeygame
                    GoTo lbl_hotkeygame
                Case hotkeygui
                    GoTo lbl_hotkeygui
                Case hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case hookview
                    GoTo lbl_hookview
                Case hookviewconfig
                    GoTo lbl_hookviewconfig
                Case hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case mousexyz
                    GoTo lbl_mousexyz
                Case mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case console
                    GoTo lbl_console
                Case sound
                    GoTo lbl_sound
                Case rts
                    GoTo lbl_rts
                Case rtsmouse
                    GoTo lbl_rtsmouse
                Case rtsjoystick
                    GoTo lbl_rtsjoystick
                Case renderdirectx
                    GoTo lbl_renderdirectx
                Case renderopengl
                    GoTo lbl_renderopengl
                Case Else
                    ' The dgen lines are appended here and copied into txt_dgen just below.
                    container_dgen = container_dgen & Absatz & Conf_zwitxt
            End Select
        Loop
        ' All 25 boxes are filled in one pass after reading has stopped. Each box receives its
        ' container exactly, including the leading Absatz that every appended line brought with
        ' it.
        txt_chat.Text = container_chat
        txt_console.Text = container_console
        ' The net section's text goes to txt_conf_net, matching the conf_net header field rather
        ' than the container's name.
        txt_conf_net.Text = container_net
        txt_dgen.Text = container_dgen
        txt_game.Text = container_game
        txt_glprovider.Text = container_glprovider
        txt_glproviders.Text = container_glproviders
        txt_hookview.Text = container_hookview
        txt_hookviewconfig.Text = container_hookviewconfig
        ' The hookviewflyconfig container is shown in txt_hookviewfly, the only box here whose
        ' name is shorter than its container's.
        txt_hookviewfly.Text = container_hookviewflyconfig
        txt_hotkeybuilder.Text = container_hotkeybuilder
        txt_hotkeyconsole.Text = container_hotkeyconsole
        txt_hotkeygame.Text = container_hotkeygame
        txt_hotkeygui.Text = container_hotkeygui
        ' txt_il2 receives the il2 container after the il2 header lines and the Creator line have
        ' been removed by the Replace calls in the il2 loop.
        txt_il2.Text = container_il2
        txt_maxlag.Text = container_maxlag
        txt_mousexyz.Text = container_mousexyz
        txt_mousexyzconfig.Text = container_mousexyzconfig
        txt_renderdirectx.Text = container_renderdirectx
        txt_renderopengl.Text = container_renderopengl
        txt_rts.Text = container_rts
        txt_rtsjoystick.Text = container_rtsjoystick
        txt_rtsmouse.Text = container_rtsmouse
        txt_sound.Text = container_sound
        txt_window.Text = container_window
        ' Closing the StreamReader also closes FS, which it wraps, so the FS.Close that follows
        ' acts on an already closed stream and has no further effect.
        SR.Close()
        FS.Close()
    End Sub

End Class
