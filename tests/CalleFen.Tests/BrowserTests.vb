Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Public Class BrowserTests
    ''' <summary>
    ''' The forms read this same shared settings instance, so values set here reach them; every test
    ''' puts the old values back in Finally.
    ''' </summary>
    Private Shared ReadOnly Einstellungen As CalleFen.My.MySettings = CalleFen.My.MySettings.Default

    ''' <summary>The caption settings (name_btn) and, for each, its URL setting (name).</summary>
    Private Shared Function Beschriftungen() As List(Of String)
        ' Each caption setting ends in "_btn", and its URL setting has the same name without that
        ' suffix; for example, aaa_btn goes with aaa.
        Return Einstellungen.Properties.Cast(Of System.Configuration.SettingsProperty).
            Select(Function(p) p.Name).Where(Function(n) n.EndsWith("_btn")).ToList()
    End Function

    ''' <summary>Gives every caption and URL setting the value "W:" and its name; returns all old values.</summary>
    Private Shared Function Markieren() As Dictionary(Of String, Object)
        ' A snapshot of every property, keyed by name, is taken before anything is marked.
        Dim alt = Einstellungen.Properties.Cast(Of System.Configuration.SettingsProperty).
            ToDictionary(Function(p) p.Name, Function(p) Einstellungen(p.Name))
        For Each b In Beschriftungen()
            ' Each value names its setting, so an assert can tell which setting a text came from;
            ' aaa_btn gets "W:aaa_btn" and aaa gets "W:aaa".
            Einstellungen(b) = "W:" & b
            Einstellungen(b.Replace("_btn", "")) = "W:" & b.Replace("_btn", "")
        Next
        Return alt
    End Function

    ''' <summary>
    ''' Only the in-memory values are restored; nothing is saved here.
    ''' </summary>
    Private Shared Sub Zuruecksetzen(alt As Dictionary(Of String, Object))
        For Each kv In alt
            Einstellungen(kv.Key) = kv.Value
        Next
    End Sub

    ''' <summary>Stands in for Mono's engine-less browser host and notes each address it is sent to.</summary>
    Private Class Mitschrift
        Inherits RealProxy
        ''' <summary>
        ''' The same list is handed to every proxy this one creates, so all calls end up in one
        ''' record.
        ''' </summary>
        Private ReadOnly Adressen As List(Of String)

        Public Sub New(t As Type, adressen As List(Of String))
            MyBase.New(t)
            Me.Adressen = adressen
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim aufruf = DirectCast(msg, IMethodCallMessage)
            Dim m = DirectCast(aufruf.MethodBase, MethodInfo)
            Dim r As Object = Nothing
            ' Go records its first argument, which is the address.
            If m.Name = "Go" Then Adressen.Add(aufruf.InArgs(0))
            ' Navigation gets its own recording proxy, so calls made through it are recorded too.
            If m.Name = "get_Navigation" Then r = New Mitschrift(m.ReturnType, Adressen).GetTransparentProxy()
            ' A value-type return gets a default instance, because returning Nothing there would
            ' fail when it is unboxed; reference-type returns stay Nothing.
            If r Is Nothing AndAlso m.ReturnType.IsValueType AndAlso m.ReturnType IsNot GetType(Void) Then r = Activator.CreateInstance(m.ReturnType)
            Return New ReturnMessage(r, Nothing, 0, aufruf.LogicalCallContext, aufruf)
        End Function
    End Class

    Private Shared Function Mitschreiben(b As CalleFen.frm_browser) As List(Of String)
        Dim adressen As New List(Of String)
        ' The private field webHost of WebBrowserBase is swapped for a proxy of the field's type
        ' before the form is opened, so the default instance that is shown later already records.
        Dim feld = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
        feld.SetValue(b.IL2Browser, New Mitschrift(feld.FieldType, adressen).GetTransparentProxy())
        Return adressen
    End Function

    <Fact>
    Public Sub Browser_ZeigtGespeicherteBeschriftungenUndOeffnetDenLinkDerBeschriftung()
        Dim alt = Markieren()
        Dim haupt As New CalleFen.frm_mdiCalleFen
        Try
            haupt.Show()
            Dim adressen = Mitschreiben(CalleFen.My.MyProject.Forms.frm_browser)
            haupt.mnu_browser.PerformClick()
            Dim b = CalleFen.My.MyProject.Forms.frm_browser
            Assert.True(b.Visible)
            ' Opening the browser navigates once, to the value of the startsite setting.
            Assert.Equal({"W:startsite"}, adressen)
            Dim knoepfe = b.Controls.OfType(Of Button).ToList()
            ' The lists are compared sorted, because control order need not follow setting order.
            Assert.Equal(Beschriftungen().Select(Function(n) "W:" & n).OrderBy(Function(s) s),
                         knoepfe.Select(Function(k) k.Text).OrderBy(Function(s) s))
            For Each k In knoepfe
                k.PerformClick()
                ' Removing "_btn" from a caption gives its URL value; for example, "W:aaa_btn"
                ' becomes "W:aaa", which is the marked value of aaa.
                Assert.Equal(k.Text.Replace("_btn", ""), adressen.Last())
            Next
        Finally
            CalleFen.My.MyProject.Forms.frm_browser.Close()
            haupt.Close()
            Zuruecksetzen(alt)
        End Try
    End Sub

    <Fact>
    Public Sub Optionen_OkSchreibtJedesBearbeiteteFeldInSeineEinstellungUndLaesstDieUebrigen()
        Dim alt = Markieren()
        Dim haupt As New CalleFen.frm_mdiCalleFen
        Try
            haupt.Show()
            haupt.strip_browser.PerformClick()
            CalleFen.My.MyProject.Forms.frm_browser.mnu_optionen.PerformClick()
            Dim o = CalleFen.My.MyProject.Forms.frm_il2browser_opt
            Assert.True(o.Visible)
            ' Every caption but the start page button's, and every URL, each in its own box.
            Dim erwartet = Beschriftungen().SelectMany(Function(n) {"W:" & n, "W:" & n.Replace("_btn", "")}).
                Where(Function(w) w <> "W:startsite_btn").OrderBy(Function(s) s).ToList()
            ' Only enabled text boxes count as fields here.
            Dim felder = o.Controls.OfType(Of TextBox).Where(Function(t) t.Enabled).ToList()
            Assert.Equal(erwartet, felder.Select(Function(t) t.Text).OrderBy(Function(s) s))
            ' The user edits every box but the start page link.
            For Each t In felder.Where(Function(f) f.Text <> "W:startsite")
                t.Text = "E:" & t.Text
                ' Setting Text from code leaves Modified false, so it is set afterwards, as a
                ' user's typing would do.
                t.Modified = True
            Next
            o.btn_ok.PerformClick()
            Assert.True(o.IsDisposed)
            For Each n In erwartet
                ' Substring(2) strips "W:" to get the setting name; edited settings must now carry
                ' "E:", while startsite keeps its value.
                Assert.Equal(If(n = "W:startsite", n, "E:" & n), Einstellungen(n.Substring(2)))
            Next
            Assert.Equal("W:startsite_btn", Einstellungen.startsite_btn)

            ' The browser shows the new captions the next time it opens.
            CalleFen.My.MyProject.Forms.frm_browser.Close()
            haupt.mnu_browser.PerformClick()
            Dim b = CalleFen.My.MyProject.Forms.frm_browser
            Assert.Equal("E:W:aaa_btn", b.Button1.Text)
            Assert.Equal("E:W:wurzelsite_btn", b.btn_wurzel.Text)
        Finally
            CalleFen.My.MyProject.Forms.frm_browser.Close()
            haupt.Close()
            Zuruecksetzen(alt)
        End Try
    End Sub

    <Fact>
    Public Sub Optionen_AbbrechenUndEscVerwerfenDieAenderungen()
        Dim alt = Markieren()
        Dim b = CalleFen.My.MyProject.Forms.frm_browser
        Try
            b.Show()
            ' ProcessDialogKey is protected, so reflection is used to call it with Escape, as if
            ' the key had been pressed.
            Dim taste = GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim wege As Action(Of CalleFen.frm_il2browser_opt)() = {
                Sub(f As CalleFen.frm_il2browser_opt) f.btn_cancel.PerformClick(),
                Sub(f As CalleFen.frm_il2browser_opt) taste.Invoke(f, New Object() {Keys.Escape})}
            For Each schliessen In wege
                ' Each pass reopens the default instance, because the previous one was disposed
                ' when it closed.
                b.mnu_optionen.PerformClick()
                Dim o = CalleFen.My.MyProject.Forms.frm_il2browser_opt
                o.TextBox1.Text = "verworfen"
                o.TextBox1.Modified = True
                o.TextBox30.Text = "http://127.0.0.1/verworfen"
                o.TextBox30.Modified = True
                schliessen(o)
                Assert.True(o.IsDisposed)
                Assert.Equal("W:aaa_btn", Einstellungen.aaa_btn)
                Assert.Equal("W:aaa", Einstellungen.aaa)
            Next
        Finally
            b.Close()
            Zuruecksetzen(alt)
        End Try
    End Sub

    <Fact>
    Public Sub Einstellungen_BleibenNachDemSpeichernBeimBeendenErhalten()
        Dim alt = Einstellungen.aaa_btn
        Try
            ' A first start: no settings file yet (Mono keeps it in its provider's userLocalPath), every
            ' setting at its default.
            Dim provider = GetType(System.Configuration.ApplicationSettingsBase).Assembly.GetType("System.Configuration.CustomizableFileSettingsProvider")
            ' The settings file is deleted from the internal path kept by Mono's provider, so that
            ' Reload starts from the defaults, as on a first start.
            File.Delete(Path.Combine(provider.GetField("userLocalPath", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), "user.config"))
            Einstellungen.Reload()
            Einstellungen.aaa_btn = "Neue Beschriftung"
            ' What My.Application's shutdown does with SaveMySettingsOnExit; Reload reads the file back.
            Einstellungen.Save()
            ' Reload reads from disk, so the assert checks what was saved, not just the value in
            ' memory.
            Einstellungen.Reload()
            Assert.Equal("Neue Beschriftung", Einstellungen.aaa_btn)
            ' Settings that were never changed keep their defaults after the save.
            Assert.Equal("(c)2014 Max Mustermann -ALLE RECHTE VORBEHALTEN-", Einstellungen.Copyright)
            Assert.Equal("http://il2.example/downloads/CalleFen/version.txt", Einstellungen.update)
        Finally
            ' The old caption is saved back so the settings file keeps it.
            Einstellungen.aaa_btn = alt
            Einstellungen.Save()
        End Try
    End Sub
End Class
