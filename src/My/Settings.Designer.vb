Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funktion zum automatischen Speichern von My.Settings"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://il2.example/index.htm")>  _
        Public Property wurzelsite() As String
            Get
                Return CType(Me("wurzelsite"),String)
            End Get
            Set
                Me("wurzelsite") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Falkos IL2-Site")>  _
        Public Property wurzelsite_btn() As String
            Get
                Return CType(Me("wurzelsite_btn"),String)
            End Get
            Set
                Me("wurzelsite_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.google.de")>  _
        Public Property startsite() As String
            Get
                Return CType(Me("startsite"),String)
            End Get
            Set
                Me("startsite") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://wiki.sturmovik.de/index.php?title=Hauptseite")>  _
        Public Property stumowiki() As String
            Get
                Return CType(Me("stumowiki"),String)
            End Get
            Set
                Me("stumowiki") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sturmowiki")>  _
        Public Property stumowiki_btn() As String
            Get
                Return CType(Me("stumowiki_btn"),String)
            End Get
            Set
                Me("stumowiki_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.simhq.com/index.html")>  _
        Public Property simhq() As String
            Get
                Return CType(Me("simhq"),String)
            End Get
            Set
                Me("simhq") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SimHQ")>  _
        Public Property simhq_btn() As String
            Get
                Return CType(Me("simhq_btn"),String)
            End Get
            Set
                Me("simhq_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.sim-outhouse.com/sohforums/index.php")>  _
        Public Property simout() As String
            Get
                Return CType(Me("simout"),String)
            End Get
            Set
                Me("simout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sim-Outhouse")>  _
        Public Property simout_btn() As String
            Get
                Return CType(Me("simout_btn"),String)
            End Get
            Set
                Me("simout_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.il2-fullmissionbuilder.com/quick-mission-tuner.html")>  _
        Public Property fmbtut() As String
            Get
                Return CType(Me("fmbtut"),String)
            End Get
            Set
                Me("fmbtut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FMB-Tutorials")>  _
        Public Property fmbtut_btn() As String
            Get
                Return CType(Me("fmbtut_btn"),String)
            End Get
            Set
                Me("fmbtut_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://seow.sourceforge.net/")>  _
        Public Property seow() As String
            Get
                Return CType(Me("seow"),String)
            End Get
            Set
                Me("seow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SEOW Online Campaign System")>  _
        Public Property seow_btn() As String
            Get
                Return CType(Me("seow_btn"),String)
            End Get
            Set
                Me("seow_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.rcaffb.com/")>  _
        Public Property rcaf() As String
            Get
                Return CType(Me("rcaf"),String)
            End Get
            Set
                Me("rcaf") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RCAF_FB")>  _
        Public Property rcaf_btn() As String
            Get
                Return CType(Me("rcaf_btn"),String)
            End Get
            Set
                Me("rcaf_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://rafiger.de/welcome.html")>  _
        Public Property rafiger() As String
            Get
                Return CType(Me("rafiger"),String)
            End Get
            Set
                Me("rafiger") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RaFiGer")>  _
        Public Property rafiger_btn() As String
            Get
                Return CType(Me("rafiger_btn"),String)
            End Get
            Set
                Me("rafiger_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.pilotenbunker.de/")>  _
        Public Property pbunker() As String
            Get
                Return CType(Me("pbunker"),String)
            End Get
            Set
                Me("pbunker") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pilotenbunker")>  _
        Public Property pbunker_btn() As String
            Get
                Return CType(Me("pbunker_btn"),String)
            End Get
            Set
                Me("pbunker_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.pacificghosts.com/flightsim/")>  _
        Public Property pacghost() As String
            Get
                Return CType(Me("pacghost"),String)
            End Get
            Set
                Me("pacghost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pacific Ghosts")>  _
        Public Property pacghost_btn() As String
            Get
                Return CType(Me("pacghost_btn"),String)
            End Get
            Set
                Me("pacghost_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.netwings.org/")>  _
        Public Property netwings() As String
            Get
                Return CType(Me("netwings"),String)
            End Get
            Set
                Me("netwings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Netwings")>  _
        Public Property netwings_btn() As String
            Get
                Return CType(Me("netwings_btn"),String)
            End Get
            Set
                Me("netwings_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.luftarchiv.de/index.htm?http://www.luftarchiv.de/flugzeugbau/kenungen.htm")>  _
        Public Property luft() As String
            Get
                Return CType(Me("luft"),String)
            End Get
            Set
                Me("luft") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Luftarchiv.de")>  _
        Public Property luft_btn() As String
            Get
                Return CType(Me("luft_btn"),String)
            End Get
            Set
                Me("luft_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.lowengrin.com/news.php")>  _
        Public Property lowengrin() As String
            Get
                Return CType(Me("lowengrin"),String)
            End Get
            Set
                Me("lowengrin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lowengrin")>  _
        Public Property lowengrin_btn() As String
            Get
                Return CType(Me("lowengrin_btn"),String)
            End Get
            Set
                Me("lowengrin_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.kampfverband13.de/Content/mod/1/")>  _
        Public Property kf13() As String
            Get
                Return CType(Me("kf13"),String)
            End Get
            Set
                Me("kf13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kampfverband 13")>  _
        Public Property kf13_btn() As String
            Get
                Return CType(Me("kf13_btn"),String)
            End Get
            Set
                Me("kf13_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://ikg26.proboards.com/index.cgi?")>  _
        Public Property kg26() As String
            Get
                Return CType(Me("kg26"),String)
            End Get
            Set
                Me("kg26") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("BombsAway KG26")>  _
        Public Property kg26_btn() As String
            Get
                Return CType(Me("kg26_btn"),String)
            End Get
            Set
                Me("kg26_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://jsgme.example/software/documentation/JSGMEUG.pdf")>  _
        Public Property jsgme() As String
            Get
                Return CType(Me("jsgme"),String)
            End Get
            Set
                Me("jsgme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("JSGME Manual")>  _
        Public Property jsgme_btn() As String
            Get
                Return CType(Me("jsgme_btn"),String)
            End Get
            Set
                Me("jsgme_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.il2-fullmissionbuilder.com/index.php")>  _
        Public Property fmb() As String
            Get
                Return CType(Me("fmb"),String)
            End Get
            Set
                Me("fmb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FMB.com")>  _
        Public Property fmb_btn() As String
            Get
                Return CType(Me("fmb_btn"),String)
            End Get
            Set
                Me("fmb_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.jg27.de/index.htm")>  _
        Public Property jg27() As String
            Get
                Return CType(Me("jg27"),String)
            End Get
            Set
                Me("jg27") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("JG27")>  _
        Public Property jg27_btn() As String
            Get
                Return CType(Me("jg27_btn"),String)
            End Get
            Set
                Me("jg27_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.combatplanes.ca/index.html")>  _
        Public Property combat() As String
            Get
                Return CType(Me("combat"),String)
            End Get
            Set
                Me("combat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("CombatPlanes")>  _
        Public Property combat_btn() As String
            Get
                Return CType(Me("combat_btn"),String)
            End Get
            Set
                Me("combat_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://allaircraftsimulations.com/forum/index.php")>  _
        Public Property aaa() As String
            Get
                Return CType(Me("aaa"),String)
            End Get
            Set
                Me("aaa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("All Aircrafts Arcade (AAA)")>  _
        Public Property aaa_btn() As String
            Get
                Return CType(Me("aaa_btn"),String)
            End Get
            Set
                Me("aaa_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://war.by-airforce.com/index.php")>  _
        Public Property awar() As String
            Get
                Return CType(Me("awar"),String)
            End Get
            Set
                Me("awar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Airforce War")>  _
        Public Property awar_btn() As String
            Get
                Return CType(Me("awar_btn"),String)
            End Get
            Set
                Me("awar_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://sturmovik.example/sturmovik/index.html")>  _
        Public Property sturmo() As String
            Get
                Return CType(Me("sturmo"),String)
            End Get
            Set
                Me("sturmo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sturmovik.de")>  _
        Public Property sturmo_btn() As String
            Get
                Return CType(Me("sturmo_btn"),String)
            End Get
            Set
                Me("sturmo_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.jg5.de/")>  _
        Public Property jg5() As String
            Get
                Return CType(Me("jg5"),String)
            End Get
            Set
                Me("jg5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("JG5")>  _
        Public Property jg5_btn() As String
            Get
                Return CType(Me("jg5_btn"),String)
            End Get
            Set
                Me("jg5_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.mission4today.com/index.php")>  _
        Public Property m4() As String
            Get
                Return CType(Me("m4"),String)
            End Get
            Set
                Me("m4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Missions4Today")>  _
        Public Property m4_btn() As String
            Get
                Return CType(Me("m4_btn"),String)
            End Get
            Set
                Me("m4_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.adlertag.de/")>  _
        Public Property adlertag() As String
            Get
                Return CType(Me("adlertag"),String)
            End Get
            Set
                Me("adlertag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Adlertag.de")>  _
        Public Property adlertag_btn() As String
            Get
                Return CType(Me("adlertag_btn"),String)
            End Get
            Set
                Me("adlertag_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.1cpublishing.eu/")>  _
        Public Property maddox() As String
            Get
                Return CType(Me("maddox"),String)
            End Get
            Set
                Me("maddox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1cMaddox")>  _
        Public Property maddox_btn() As String
            Get
                Return CType(Me("maddox_btn"),String)
            End Get
            Set
                Me("maddox_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.ubi.com/de/default.aspx")>  _
        Public Property ubi() As String
            Get
                Return CType(Me("ubi"),String)
            End Get
            Set
                Me("ubi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ubisoft")>  _
        Public Property ubi_btn() As String
            Get
                Return CType(Me("ubi_btn"),String)
            End Get
            Set
                Me("ubi_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://patches.ubi.com/")>  _
        Public Property ubiftp() As String
            Get
                Return CType(Me("ubiftp"),String)
            End Get
            Set
                Me("ubiftp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ubisoft Patches")>  _
        Public Property ubiftp_btn() As String
            Get
                Return CType(Me("ubiftp_btn"),String)
            End Get
            Set
                Me("ubiftp_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Home")>  _
        Public Property startsite_btn() As String
            Get
                Return CType(Me("startsite_btn"),String)
            End Get
            Set
                Me("startsite_btn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Startpfad() As String
            Get
                Return CType(Me("Startpfad"),String)
            End Get
            Set
                Me("Startpfad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("(c)2014 Max Mustermann -ALLE RECHTE VORBEHALTEN-")>  _
        Public Property Copyright() As String
            Get
                Return CType(Me("Copyright"),String)
            End Get
            Set
                Me("Copyright") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://il2.example/downloads/CalleFen/version.txt")>  _
        Public Property update() As String
            Get
                Return CType(Me("update"),String)
            End Get
            Set
                Me("update") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0.1.11")>  _
        Public Property VersionNR() As String
            Get
                Return CType(Me("VersionNR"),String)
            End Get
            Set
                Me("VersionNR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://il2.example/downloads/CalleFen/CalleFen_Setup.msi")>  _
        Public Property update_file() As String
            Get
                Return CType(Me("update_file"),String)
            End Get
            Set
                Me("update_file") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property misDat() As String
            Get
                Return CType(Me("misDat"),String)
            End Get
            Set
                Me("misDat") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.CalleFen.My.MySettings
            Get
                Return Global.CalleFen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
