Imports System.IO
Partial Public Class frm_confini
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load handler. Reads the game configuration path from CalleFen.ini in the tool's own folder,
    ''' splits that file into its bracketed sections and shows each section's lines in its own text
    ''' box. Lines before the first recognised header count as part of [il2]. When no path is
    ''' stored, it asks for the file instead and leaves every box empty.
    ''' </summary>
    Private Sub frm_confini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '2.bringe Info per ini Datei
        Dim inipfad As String = My.Application.Info.DirectoryPath & "\CalleFen.ini"
        ' SyrinoINI only stores the path here; CalleFen.ini is opened and read inside WertLesen,
        ' anew on every call. DirectoryPath is the folder of the running program, so the file is
        ' looked up beside the program and not in the current directory. When CalleFen.ini is
        ' missing, or lacks a [Files] section or a Confini key, WertLesen returns its default "".
        ' Because the call passes 1024, a longer stored path comes back cut to its first 1023
        ' characters, and a path written inside quotes comes back without them.
        Dim eini As New SyrinoINI(inipfad)

        'Holt Datei aus CalleFen.ini
        Dim conPfad As String
        ' Only an empty result counts as "no path" further down. Any other text is opened as a
        ' file with no further check, so a stale path shows up as a failure when the file is
        ' opened, not here.
        conPfad = eini.WertLesen("Files", "Confini", "", 1024)
        lbl_copy.Text = My.Settings.Copyright
        ' Every "(c)" in the setting text is shown as ©, so the setting itself can keep plain
        ' ASCII.
        lbl_copy.Text = lbl_copy.Text.Replace("(c)", "©") 'ersetzt (c) mit ©
        ' Both are assigned only in the branch that has a path. On the other branch they stay
        ' Nothing, which is why that branch has to leave the method.
        Dim FS As FileStream
        ' SR is built over FS and not from the path, so the access and share mode chosen for FS
        ' hold while reading. This StreamReader constructor also looks for a byte order mark, so a
        ' file that starts with a UTF-8 or UTF-16 mark is decoded by that mark and not by the ANSI
        ' code page passed in.
        Dim SR As StreamReader
        'Zeilen Parameter
        il2 = "[il2]"
        ' These are the header lines the loops below look for. Every loop compares against these
        ' variables, so changing one text here changes that header for the whole parser at once.
        ' Select Case compares the full line read from the file, so a header counts only when the
        ' line is exactly this text: "[window] " with a trailing space, " [window]" with a leading
        ' one, or "[window] ;x" is no header and is stored as an ordinary line of whatever section
        ' is being read.
        window = "[window]"
        glprovider = "[GLPROVIDER]"
        glproviders = "[GLPROVIDERS]"
        conf_net = "[NET]"
        maxlag = "[MaxLag]"
        chat = "[chat]"
        game = "[game]"
        ' Because whole lines are compared, "[HotKey game]" is never taken for "[game]" or the
        ' other way round. The single space inside is part of the text as well: "[HotKey  game]"
        ' with two spaces is no header and lands, together with the lines after it, in the section
        ' that was being read before it.
        hotkeygame = "[HotKey game]"
        hotkeygui = "[HotKey gui]"
        hookviewflyconfig = "[HookViewFly Config]"
        ' [HookView], [HookView Config] and [HookViewFly Config] share their start, but only an
        ' exact match counts, so each one reaches its own loop in whatever order they stand in the
        ' file.
        hookview = "[HookView]"
        hookviewconfig = "[HookView Config]"
        hotkeybuilder = "[HotKey builder]"
        mousexyz = "[MouseXYZ]"
        mousexyzconfig = "[MouseXYZ Config]"
        hotkeyconsole = "[HotKey Console]"
        console = "[Console]"
        sound = "[sound]"
        ' [rts], [rts_mouse] and [rts_joystick] stay apart the same way; the underscore belongs to
        ' the header, so a line "[rts mouse]" with a space is an ordinary content line.
        rts = "[rts]"
        rtsmouse = "[rts_mouse]"
        rtsjoystick = "[rts_joystick]"
        renderdirectx = "[Render_DirectX]"
        renderopengl = "[Render_OpenGL]"
        ' Letter case follows the same comparison. Select Case on strings obeys Option Compare,
        ' which is Binary, and so case-sensitive, unless the project or file sets Text. Under
        ' Binary a line "[dgen]" is no header and is stored in the current section together with
        ' the lines after it; under Text it opens the [DGen] loop.
        dgen = "[DGen]"

        'Textbox werte leeren
        txt_chat.Text = ""
        ' Clearing comes before the path check, so the branch that asks for the file and then
        ' leaves the method also starts from empty boxes. There is one box per header string
        ' above, and the end of the method assigns each of these boxes again from its container.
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
        'Container Variabeln
        container_chat = ""
        ' The containers are not declared in this method, so they keep their text between runs of
        ' this handler. Apart from the Replace calls on container_il2, the loops below only append
        ' to them, so without these resets a second run for the same form would put the file's
        ' lines after the old ones: a [chat] section with the single line "a=1", read twice, would
        ' give Absatz & "a=1" & Absatz & "a=1".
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

        ' WertLesen trims the value, so a Confini key set to nothing but spaces also yields "" and
        ' takes the Else branch. Any other text, even one that names no file, goes straight to the
        ' FileStream constructor. That constructor shares the file for reading only, so besides a
        ' missing file it also throws for a malformed path or when another program holds the file
        ' open for writing. Nothing in this method catches that exception, so it leaves the
        ' handler with every box still empty.
        If conPfad <> "" Then
            ' FileMode.Open throws when no file exists at conPfad; nothing is created here.
            ' FileAccess.Read also allows a file that is marked read-only.
            FS = New FileStream(conPfad, FileMode.Open, FileAccess.Read)
            ' Encoding.Default is the system ANSI code page. Non-ASCII characters such as umlauts
            ' only come through as written if the file is stored in that code page.
            SR = New StreamReader(FS, System.Text.Encoding.Default)
        Else
            ' Show is not modal, so the notice stays open while the load handler below runs
            ' straight after it.
            frm_confini_msg.Show()
            ' Called with Nothing as sender, so that handler must not depend on its sender.
            btn_confini_load_Click(Nothing, New System.EventArgs)
            ' Required: SR and FS are still Nothing on this path, and the first Peek below would
            ' throw a NullReferenceException.
            Exit Sub
        End If

        ' mit datenverarbeitung
lbl_il2:
        ' Parsing works as a jump table. There is one While loop per section, each under its own
        ' label, in the same order as the header strings above. A loop appends
        ' lines to its container until it meets another header, then jumps to that header's label;
        ' the header line itself is never stored. When end of file is reached in any loop, control
        ' falls through all later loops. Each of them sees Peek = -1 at once and reads nothing, so
        ' every path ends at the text box assignments. Any code placed between two loops would
        ' therefore run on that fall-through path too. Example: the lines "a=1", "[window]",
        ' "w=2", "[il2]", "b=3" give container_il2 = Absatz & "a=1" & Absatz & "b=3" and
        ' container_window = Absatz & "w=2".
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            ' ReadLine drops the line break, so the containers rebuild line structure with Absatz.
            ' A blank line comes back as "" and is kept as an empty line of the current section. A
            ' last line without a trailing break is still read, because Peek only reports -1 once
            ' no characters are left.
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                ' Case Is = window is the same test as Case window. This loop lists every header
                ' except [il2], 24 cases in all. The header strings all differ, so at most one
                ' case can match a line and the order of the cases makes no difference. A header
                ' left out of this list would be stored as a content line of [il2] instead of
                ' ending it.
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Lines before any header and the lines of the [il2] block land here. Each
                    ' line is put after an Absatz, so a filled container starts with Absatz rather
                    ' than ending with it. Example: a file beginning with "[il2]" and "x=1" gives
                    ' container_il2 = Absatz & "x=1".
                    container_il2 = container_il2 & Absatz & Conf_zwitxt
                    ' This loop has no case for [il2], so that header falls into Case Else and is
                    ' removed again here. Replace removes every occurrence of Absatz & "[il2]" in
                    ' the container. A second [il2] header met while already in this section
                    ' therefore disappears too, whereas in every other section a repeated header
                    ' of its own stays as text.
                    container_il2 = container_il2.Replace(Absatz & il2, "")
                    ' The creator line that the save writes first is removed the same way.
                    container_il2 = container_il2.Replace(Absatz & Creator, "")

            End Select

        End While
' A GoTo from inside a While out to a label leaves nothing pending, because the loops keep no
' counters; the position of SR in the file is the only state carried from loop to loop. Each pass
' of any loop reads exactly one line before it may jump, so jumping back and forth cannot run
' forever: the method makes as many passes as the file has lines. Example: "[window]", "[il2]",
' "[window]" takes three passes, in the il2, window and il2 loops, and leaves every container at
' "".
lbl_window:
        ' [window] section, filled into container_window. There is no case for its own header, so
        ' a second "[window]" met while inside this section is kept as a text line. When a later
        ' "[window]" is met in another section, the jump back appends after what was collected
        ' before. A section split over two places in the file thus ends up as one block in file
        ' order. This holds for every section below as well.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            ' Peek has just reported a character, so ReadLine returns a line here and never
            ' Nothing. ReadLine ends a line at a carriage return, a line feed or the pair of both,
            ' so all three kinds of line end split the file the same way. Conf_zwitxt is not
            ' declared in this method, so after the load it still holds the last line that was
            ' read.
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                ' Unlike the il2 loop, this loop has a case for [il2]: the header is consumed here
                ' and never reaches container_il2. The Replace of Absatz & il2 in the il2 loop
                ' therefore only matters for an [il2] line read while that loop is already
                ' running, as when [il2] is the first line of the file or follows lines that had
                ' no header before them.
                Case Is = il2
                    GoTo lbl_il2
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' ReadLine does not trim, so leading spaces and tabs reach the container as
                    ' they are. Example: after "[window]" the lines "width=800" and "  height=600"
                    ' give container_window = Absatz & "width=800" & Absatz & "  height=600", and
                    ' txt_window later shows the second line with its two leading spaces.
                    container_window = container_window & Absatz & Conf_zwitxt


            End Select

        End While

' Each label stands directly before its While, so both a jump from another loop and a fall-through
' at end of file enter at the Peek test, and no line is read without that test.
lbl_glprovider:
        ' [GLPROVIDER] section, filled into container_glprovider until any other header appears.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                ' [GLPROVIDERS] differs from [GLPROVIDER] only in its last letter, and this is
                ' where the whole-line match counts: a test on how a line begins would send the
                ' plural header and the lines after it into this section.
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' A bracketed line that matches no case, such as "[Foo]", is stored like any
                    ' other line, and so are the lines after it until a known header appears.
                    ' Example: "[GLPROVIDER]", "a=1", "[Foo]", "b=2", "[chat]" give
                    ' container_glprovider = Absatz & "a=1" & Absatz & "[Foo]" & Absatz & "b=2",
                    ' and reading goes on in the chat loop.
                    container_glprovider = container_glprovider & Absatz & Conf_zwitxt


            End Select

        End While
lbl_glproviders:
        ' [GLPROVIDERS] section, filled into container_glproviders.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' A known header directly followed by another one leaves its container at "",
                    ' exactly as if the section were not in the file at all, so the box cannot
                    ' tell the two cases apart. Example: "[GLPROVIDERS]" then "[NET]" leave
                    ' container_glproviders = "" and txt_glproviders empty, while reading goes on
                    ' in the [NET] loop.
                    container_glproviders = container_glproviders & Absatz & Conf_zwitxt


            End Select

        End While

lbl_net:
        ' [NET] section. Its container is container_net and its box txt_conf_net, so the names do
        ' not follow the header text.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Comment lines get no special treatment: a line such as ";note" is appended
                    ' whole, semicolon included, to the section it stands in. Example: "[NET]",
                    ' ";note", "port=1" give container_net = Absatz & ";note" & Absatz & "port=1",
                    ' and txt_conf_net shows both lines.
                    container_net = container_net & Absatz & Conf_zwitxt


            End Select

        End While
lbl_maxlag:
        ' [MaxLag] section, filled into container_maxlag.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Key lines are neither split at "=" nor checked: "x = 1", "x=1" and a line
                    ' with no "=" at all are kept exactly as read. Unlike SyrinoINI, which trims
                    ' key names and ignores their case, these loops only ever look at whole raw
                    ' lines, and only to spot headers.
                    container_maxlag = container_maxlag & Absatz & Conf_zwitxt


            End Select

        End While
lbl_chat:
        ' [chat] section, filled into container_chat.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Worked through for [chat]: "[chat]", "a=1", "[game]", "g=1", "[chat]", "b=2"
                    ' give container_chat = Absatz & "a=1" & Absatz & "b=2" and container_game =
                    ' Absatz & "g=1", because the jump back from the game loop to lbl_chat appends
                    ' to what this container already holds.
                    container_chat = container_chat & Absatz & Conf_zwitxt


            End Select

        End While
lbl_game:
        ' [game] section. A "[HotKey game]" line is a different header and jumps to its own loop.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                ' From inside [game], "[HotKey game]" leaves for its own loop. The lines after it
                ' then go to container_hotkeygame until another known header appears, even one
                ' such as "[game]" that sends reading back to this loop.
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    container_game = container_game & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hotkeygame:
        ' [HotKey game] section, filled into container_hotkeygame.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Lines are appended in file order and nothing looks at key names, so
                    ' duplicate keys are all kept. Example: "[HotKey game]", "F1=a", "F1=b" give
                    ' container_hotkeygame = Absatz & "F1=a" & Absatz & "F1=b", and txt_hotkeygame
                    ' shows both lines in that order.
                    container_hotkeygame = container_hotkeygame & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hotkeygui:
        ' [HotKey gui] section, filled into container_hotkeygui.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine
            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Worked example of a repeated own header: "[HotKey gui]", "a=1", "[HotKey
                    ' gui]", "b=2" give container_hotkeygui = Absatz & "a=1" & Absatz & "[HotKey
                    ' gui]" & Absatz & "b=2", so the second header shows up in txt_hotkeygui as an
                    ' ordinary line.
                    container_hotkeygui = container_hotkeygui & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hookviewflyconfig:
        ' [HookViewFly Config] section. Its container is container_hookviewflyconfig, but it is
        ' shown in txt_hookviewfly.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' For an empty file no loop ever reaches its Case Else: the first Peek already
                    ' returns -1, each loop is passed without reading, and each container keeps
                    ' the "" it was reset to, so each box ends up empty.
                    container_hookviewflyconfig = container_hookviewflyconfig & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hookview:
        ' [HookView] section. "[HookView Config]" is a separate header and jumps to the next loop.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                ' From [HookView], "[HookView Config]" leaves for its own loop, so the keys of the
                ' two sections do not mix even when their blocks stand right next to each other;
                ' only the lines before that header stay in container_hookview.
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' A known header with anything else on its line is no header. Example:
                    ' "[HookView] ;main" read while in [chat] is appended to container_chat, and
                    ' the lines after it go there as well until an exact header line appears.
                    container_hookview = container_hookview & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hookviewconfig:
        ' [HookView Config] section, filled into container_hookviewconfig.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Only whole lines are tested, never text inside a line, so a value such as
                    ' "x=[HookView]" or "path=[a]=b" is kept whole in the section it belongs to
                    ' and does not move reading anywhere.
                    container_hookviewconfig = container_hookviewconfig & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hotkeybuilder:
        ' [HotKey builder] section, filled into container_hotkeybuilder.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Only container_il2 goes through Replace. Here, as in every section other
                    ' than [il2], each line is kept as read, so a copy of the Creator line
                    ' standing in this section stays in the container and in txt_hotkeybuilder.
                    container_hotkeybuilder = container_hotkeybuilder & Absatz & Conf_zwitxt


            End Select

        End While
lbl_mousexyz:
        ' [MouseXYZ] section. "[MouseXYZ Config]" is a separate header.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                ' Worked example: "[MouseXYZ]", "m=1", "[MouseXYZ Config]", "c=1" give
                ' container_mousexyz = Absatz & "m=1" and container_mousexyzconfig = Absatz &
                ' "c=1"; the config header itself is consumed by this jump.
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    container_mousexyz = container_mousexyz & Absatz & Conf_zwitxt


            End Select

        End While
lbl_mousexyzconfig:
        ' [MouseXYZ Config] section, filled into container_mousexyzconfig.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Sections may come in any order, since jumps go backwards as well as
                    ' forwards. Example: "[MouseXYZ Config]", "c=1", "[MouseXYZ]", "m=1" reach
                    ' this loop first and then jump back to lbl_mousexyz, giving the same two
                    ' containers as the opposite order.
                    container_mousexyzconfig = container_mousexyzconfig & Absatz & Conf_zwitxt


            End Select

        End While
lbl_hotkeyconsole:
        ' [HotKey Console] section. The header spells Console with a capital C, unlike the other
        ' HotKey headers.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                ' [Console] and [HotKey Console] are different lines, so a plain "[Console]" met
                ' here leaves the hotkey section for the console loop, although both headers end
                ' in Console.
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    container_hotkeyconsole = container_hotkeyconsole & Absatz & Conf_zwitxt


            End Select

        End While
lbl_console:
        ' [Console] section, filled into container_console.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Text in a section is never compared with the names of other sections: a line
                    ' such as "chat=1" in [Console] stays in container_console, and only a line
                    ' equal to a header string moves reading elsewhere.
                    container_console = container_console & Absatz & Conf_zwitxt


            End Select

        End While
lbl_sound:
        ' [sound] section, filled into container_sound.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Worked example of a blank line: "[sound]", "", "vol=1" give container_sound
                    ' = Absatz & "" & Absatz & "vol=1", which is Absatz & Absatz & "vol=1", so the
                    ' empty line survives as two Absatz in a row.
                    container_sound = container_sound & Absatz & Conf_zwitxt


            End Select

        End While
lbl_rts:
        ' [rts] section. [rts_mouse] and [rts_joystick] are separate headers and jump on.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                ' From [rts], "[rts_mouse]" jumps forward to the next loop. Example: "[rts]",
                ' "r=1", "[rts_mouse]", "m=1" give container_rts = Absatz & "r=1" and
                ' container_rtsmouse = Absatz & "m=1".
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    container_rts = container_rts & Absatz & Conf_zwitxt


            End Select

        End While
lbl_rtsmouse:
        ' [rts_mouse] section, filled into container_rtsmouse.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Backward jumps work the same way: "[rts_mouse]", "m=1", "[rts]", "r=2" fill
                    ' container_rtsmouse first and then go back to lbl_rts, which appends "r=2"
                    ' after whatever [rts] already held.
                    container_rtsmouse = container_rtsmouse & Absatz & Conf_zwitxt


            End Select

        End While
lbl_rtsjoystick:
        ' [rts_joystick] section, filled into container_rtsjoystick.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' A line made only of spaces is neither "" nor a header, so it is stored here
                    ' with its spaces, whereas a truly empty line is stored as "" after its
                    ' Absatz.
                    container_rtsjoystick = container_rtsjoystick & Absatz & Conf_zwitxt


            End Select

        End While
lbl_renderdirectx:
        ' [Render_DirectX] section, filled into container_renderdirectx.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    ' Letter case inside a line is kept as read; Option Compare only affects the
                    ' header test, and no stored text is changed on its way into the container.
                    container_renderdirectx = container_renderdirectx & Absatz & Conf_zwitxt


            End Select

        End While
lbl_renderopengl:
        ' [Render_OpenGL] section, filled into container_renderopengl.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = dgen
                    GoTo lbl_dgen
                Case Else
                    container_renderopengl = container_renderopengl & Absatz & Conf_zwitxt


            End Select

        End While
lbl_dgen:
        ' [DGen] section and the last loop. At end of file it leads straight to the text box
        ' assignments.
        While SR.Peek > -1
            'Container leeren
            Conf_zwitxt = ""
            Conf_zwitxt = SR.ReadLine

            'alle möglichen konstellationen abfragen
            Select Case Conf_zwitxt
                Case Is = il2
                    GoTo lbl_il2
                Case Is = window
                    GoTo lbl_window
                Case Is = glprovider
                    GoTo lbl_glprovider
                Case Is = glproviders
                    GoTo lbl_glproviders
                Case Is = conf_net
                    GoTo lbl_net
                Case Is = maxlag
                    GoTo lbl_maxlag
                Case Is = chat
                    GoTo lbl_chat
                Case Is = game
                    GoTo lbl_game
                Case Is = hotkeygame
                    GoTo lbl_hotkeygame
                Case Is = hotkeygui
                    GoTo lbl_hotkeygui
                Case Is = hookviewflyconfig
                    GoTo lbl_hookviewflyconfig
                Case Is = hookview
                    GoTo lbl_hookview
                Case Is = hookviewconfig
                    GoTo lbl_hookviewconfig
                Case Is = hotkeybuilder
                    GoTo lbl_hotkeybuilder
                Case Is = mousexyz
                    GoTo lbl_mousexyz
                Case Is = mousexyzconfig
                    GoTo lbl_mousexyzconfig
                Case Is = hotkeyconsole
                    GoTo lbl_hotkeyconsole
                Case Is = console
                    GoTo lbl_console
                Case Is = sound
                    GoTo lbl_sound
                Case Is = rts
                    GoTo lbl_rts
                Case Is = rtsmouse
                    GoTo lbl_rtsmouse
                Case Is = rtsjoystick
                    GoTo lbl_rtsjoystick
                Case Is = renderdirectx
                    GoTo lbl_renderdirectx
                Case Is = renderopengl
                    GoTo lbl_renderopengl
                Case Else
                    container_dgen = container_dgen & Absatz & Conf_zwitxt


            End Select

        End While
        ' Reached only after the whole file has been read. All boxes are filled here in one go,
        ' and a section missing from the file leaves its box empty.
        txt_chat.Text = container_chat
        txt_console.Text = container_console
        txt_conf_net.Text = container_net
        txt_dgen.Text = container_dgen
        txt_game.Text = container_game
        txt_glprovider.Text = container_glprovider
        txt_glproviders.Text = container_glproviders
        txt_hookview.Text = container_hookview
        txt_hookviewconfig.Text = container_hookviewconfig
        txt_hookviewfly.Text = container_hookviewflyconfig
        txt_hotkeybuilder.Text = container_hotkeybuilder
        txt_hotkeyconsole.Text = container_hotkeyconsole
        txt_hotkeygame.Text = container_hotkeygame
        txt_hotkeygui.Text = container_hotkeygui
        ' txt_il2 receives both the lines from before the first known header and those under
        ' [il2], without [il2] header lines and creator lines. Example: a file starting with
        ' "x=1", "[il2]", "y=2" gives Absatz & "x=1" & Absatz & "y=2".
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
        ' The order of these assignments has no effect: each box reads only its own container, and
        ' every container is final once the last loop has ended.
        txt_window.Text = container_window

        ' Closing the reader also closes FS. The later Close on the already closed FileStream has
        ' no further effect.
        SR.Close()
        FS.Close()

    End Sub

End Class
