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
End Class
