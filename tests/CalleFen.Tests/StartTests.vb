Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Private Shared Function Geschuetzt(app As Object, name As String) As Object
        Dim t = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreate" & name, flags).Invoke(app, Nothing)
        Return t.GetProperty(name, flags).GetValue(app)
    End Function

    <Fact>
    Public Sub Start_ZeigtSplashUndHauptfensterMitAllenMenues()
        Dim app As New CalleFen.My.MyApplication
        Dim splash As CalleFen.frm_splash = Geschuetzt(app, "SplashScreen")
        splash.Show()
        Assert.Equal("Version " & GetType(CalleFen.frm_splash).Assembly.GetName().Version.ToString(), splash.lbl_version.Text)
        Assert.StartsWith("©", splash.lbl_copy.Text)
        splash.Close()

        Dim haupt As CalleFen.frm_mdiCalleFen = Geschuetzt(app, "MainForm")
        haupt.Show()
        Assert.True(haupt.IsMdiContainer)
        Assert.Equal({"&Datei", "&Fenster", "&Tools", "&Hilfe", "&Spenden"},
                     haupt.mnu_main_strip.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        For Each oben As ToolStripMenuItem In haupt.mnu_main_strip.Items
            For Each punkt In oben.DropDownItems.OfType(Of ToolStripMenuItem)
                Assert.False(String.IsNullOrEmpty(punkt.Text), punkt.Name)
            Next
        Next
        For Each knopf In haupt.ToolStrip.Items.OfType(Of ToolStripButton)
            Assert.False(String.IsNullOrEmpty(knopf.ToolTipText), knopf.Name)
            Assert.NotNull(knopf.Image)
        Next
        Assert.NotNull(haupt.mnu_icons.Image)
        haupt.Close()
    End Sub

    ''' <summary>
    ''' Datei > Beenden with a changed briefing ends the program's message loop, after the editor
    ''' has asked whether to save (Nein) and the main window whether to close (Ja). The program
    ''' runs on a thread of its own, with its own Application.Run.
    ''' </summary>
    <Fact>
    Public Sub Beenden_MitGeaenderterPropertie_FragtUndBeendetDasProgramm()
        Dim gesehen As New List(Of String)
        ' Mono's WindowsFormsSynchronizationContext posts every callback to one control, made on
        ' the first thread that uses the type. Made here on the test thread, it is not lost with
        ' the program thread below, so later tests still get WebClient's events.
        Dim kontext As New WindowsFormsSynchronizationContext()
        Dim programm As New Threading.Thread(
            Sub()
                Dim haupt As New CalleFen.frm_mdiCalleFen
                Dim antwort As Action(Of Form) = Sub(f) f.DialogResult = If(f.Text = "Anwendung schließen:", DialogResult.Yes, DialogResult.No)
                Dim w As New Dialogwaechter(antwort, antwort)
                AddHandler haupt.Shown, Sub()
                                            haupt.mnu_neu.PerformClick()
                                            CType(haupt.MdiChildren.Single(), CalleFen.frm_editor).txt_mission_titel.Modified = True
                                            haupt.mnu_exit.PerformClick()
                                        End Sub
                Application.Run(haupt)
                gesehen.AddRange(w.Gesehen)
                w.Dispose()
            End Sub) With {.IsBackground = True}
        programm.SetApartmentState(Threading.ApartmentState.STA)
        programm.Start()
        Assert.True(programm.Join(20000))
        Assert.Equal(2, gesehen.Count)
        Assert.Contains(gesehen, Function(g) g.StartsWith("Datei wurde Geändert!: Die Datei Neue Propertie 1 wurde noch nicht gespeichert."))
        Assert.Contains(gesehen, Function(g) g.StartsWith("Anwendung schließen:: Folgende Fenster sind noch geöffnet:"))
    End Sub
End Class
