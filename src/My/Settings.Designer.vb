Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|\Lizenzomat.sdf")>  _
        Public ReadOnly Property LizenzomatConnectionString() As String
            Get
                Return CType(Me("LizenzomatConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Programmname")>  _
        Public Property Bezeichner1() As String
            Get
                Return CType(Me("Bezeichner1"),String)
            End Get
            Set
                Me("Bezeichner1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Benutzername")>  _
        Public Property Bezeichner2() As String
            Get
                Return CType(Me("Bezeichner2"),String)
            End Get
            Set
                Me("Bezeichner2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lizenzcode")>  _
        Public Property Bezeichner3() As String
            Get
                Return CType(Me("Bezeichner3"),String)
            End Get
            Set
                Me("Bezeichner3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sonstiges/URL")>  _
        Public Property Bezeichner4() As String
            Get
                Return CType(Me("Bezeichner4"),String)
            End Get
            Set
                Me("Bezeichner4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bemerkung")>  _
        Public Property Bezeichner5() As String
            Get
                Return CType(Me("Bezeichner5"),String)
            End Get
            Set
                Me("Bezeichner5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Upgraded() As Boolean
            Get
                Return CType(Me("Upgraded"),Boolean)
            End Get
            Set
                Me("Upgraded") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("UNBEKANNT")>  _
        Public Property LizBenutzername() As String
            Get
                Return CType(Me("LizBenutzername"),String)
            End Get
            Set
                Me("LizBenutzername") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LizLizenzcode() As String
            Get
                Return CType(Me("LizLizenzcode"),String)
            End Get
            Set
                Me("LizLizenzcode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrgPasswort() As String
            Get
                Return CType(Me("PrgPasswort"),String)
            End Get
            Set
                Me("PrgPasswort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrgExit() As Boolean
            Get
                Return CType(Me("PrgExit"),Boolean)
            End Get
            Set
                Me("PrgExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"),Boolean)
            End Get
            Set
                Me("AutoUpdate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Download-Pfad")>  _
        Public Property Bezeichner6() As String
            Get
                Return CType(Me("Bezeichner6"),String)
            End Get
            Set
                Me("Bezeichner6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DatenbankUpgrade() As Boolean
            Get
                Return CType(Me("DatenbankUpgrade"),Boolean)
            End Get
            Set
                Me("DatenbankUpgrade") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LocalPfad_Check() As Boolean
            Get
                Return CType(Me("LocalPfad_Check"),Boolean)
            End Get
            Set
                Me("LocalPfad_Check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LocalPfad() As String
            Get
                Return CType(Me("LocalPfad"),String)
            End Get
            Set
                Me("LocalPfad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Interner_Browser() As Boolean
            Get
                Return CType(Me("Interner_Browser"),Boolean)
            End Get
            Set
                Me("Interner_Browser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Tab_Fontsize() As Integer
            Get
                Return CType(Me("Tab_Fontsize"),Integer)
            End Get
            Set
                Me("Tab_Fontsize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Verwalten Sie Ihre erworbenen Softwarelizenzen. Sollten Sie die Lizenzdaten bei einer" & _ 
            " Neuinstallation benötigen, dann wählen Sie das Programm aus der Liste aus und ko"& _ 
            "pieren die Daten in die Zwischenablage.")>  _
        Public Property Titel_Label_Text() As String
            Get
                Return CType(Me("Titel_Label_Text"),String)
            End Get
            Set
                Me("Titel_Label_Text") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrgVordergrund() As Boolean
            Get
                Return CType(Me("PrgVordergrund"),Boolean)
            End Get
            Set
                Me("PrgVordergrund") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FormCloseCheck() As Boolean
            Get
                Return CType(Me("FormCloseCheck"),Boolean)
            End Get
            Set
                Me("FormCloseCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property Aussehen() As Integer
            Get
                Return CType(Me("Aussehen"),Integer)
            End Get
            Set
                Me("Aussehen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Datensicherung_Close() As Boolean
            Get
                Return CType(Me("Datensicherung_Close"),Boolean)
            End Get
            Set
                Me("Datensicherung_Close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RibbonHG() As Boolean
            Get
                Return CType(Me("RibbonHG"),Boolean)
            End Get
            Set
                Me("RibbonHG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property RibbonHGnr() As Integer
            Get
                Return CType(Me("RibbonHGnr"),Integer)
            End Get
            Set
                Me("RibbonHGnr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Sterne() As Integer
            Get
                Return CType(Me("Sterne"),Integer)
            End Get
            Set
                Me("Sterne") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DaSi_check() As Boolean
            Get
                Return CType(Me("DaSi_check"),Boolean)
            End Get
            Set
                Me("DaSi_check") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DaSi_pfad() As String
            Get
                Return CType(Me("DaSi_pfad"),String)
            End Get
            Set
                Me("DaSi_pfad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Zuletzt am: nicht bekannt")>  _
        Public Property DaSi_Datum() As String
            Get
                Return CType(Me("DaSi_Datum"),String)
            End Get
            Set
                Me("DaSi_Datum") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BrowserOpen() As Boolean
            Get
                Return CType(Me("BrowserOpen"),Boolean)
            End Get
            Set
                Me("BrowserOpen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property ZoomEinlesen() As Integer
            Get
                Return CType(Me("ZoomEinlesen"),Integer)
            End Get
            Set
                Me("ZoomEinlesen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Setup-Datei")>  _
        Public Property Bezeichner7() As String
            Get
                Return CType(Me("Bezeichner7"),String)
            End Get
            Set
                Me("Bezeichner7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Erworben am")>  _
        Public Property Bezeichner8() As String
            Get
                Return CType(Me("Bezeichner8"),String)
            End Get
            Set
                Me("Bezeichner8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gültig bis")>  _
        Public Property Bezeichner9() As String
            Get
                Return CType(Me("Bezeichner9"),String)
            End Get
            Set
                Me("Bezeichner9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("privat")>  _
        Public Property Bezeichner10() As String
            Get
                Return CType(Me("Bezeichner10"),String)
            End Get
            Set
                Me("Bezeichner10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("geschäftlich")>  _
        Public Property Bezeichner11() As String
            Get
                Return CType(Me("Bezeichner11"),String)
            End Get
            Set
                Me("Bezeichner11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lizenzart")>  _
        Public Property Bezeichner12() As String
            Get
                Return CType(Me("Bezeichner12"),String)
            End Get
            Set
                Me("Bezeichner12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Vollversion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Lightversion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Freeware"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Adware"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Registerware"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Open Source"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Cardware"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Donationware"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Shareware"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Test- oder Demoversion")>  _
        Public Property Lizenzartliste() As String
            Get
                Return CType(Me("Lizenzartliste"),String)
            End Get
            Set
                Me("Lizenzartliste") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FTPurl() As String
            Get
                Return CType(Me("FTPurl"),String)
            End Get
            Set
                Me("FTPurl") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FTPuser() As String
            Get
                Return CType(Me("FTPuser"),String)
            End Get
            Set
                Me("FTPuser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FTPpasswort() As String
            Get
                Return CType(Me("FTPpasswort"),String)
            End Get
            Set
                Me("FTPpasswort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrgPasswort256() As String
            Get
                Return CType(Me("PrgPasswort256"),String)
            End Get
            Set
                Me("PrgPasswort256") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ErstesNeuesProgramm() As Integer
            Get
                Return CType(Me("ErstesNeuesProgramm"),Integer)
            End Get
            Set
                Me("ErstesNeuesProgramm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BrowserGoogle() As Boolean
            Get
                Return CType(Me("BrowserGoogle"),Boolean)
            End Get
            Set
                Me("BrowserGoogle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BrowserBing() As Boolean
            Get
                Return CType(Me("BrowserBing"),Boolean)
            End Get
            Set
                Me("BrowserBing") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BrowserDuckDuckGo() As Boolean
            Get
                Return CType(Me("BrowserDuckDuckGo"),Boolean)
            End Get
            Set
                Me("BrowserDuckDuckGo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KeinBild() As Boolean
            Get
                Return CType(Me("KeinBild"),Boolean)
            End Get
            Set
                Me("KeinBild") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BildHinweis() As Boolean
            Get
                Return CType(Me("BildHinweis"),Boolean)
            End Get
            Set
                Me("BildHinweis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Akzentfarbe() As Integer
            Get
                Return CType(Me("Akzentfarbe"),Integer)
            End Get
            Set
                Me("Akzentfarbe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ZoomFaktor() As String
            Get
                Return CType(Me("ZoomFaktor"),String)
            End Get
            Set
                Me("ZoomFaktor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property ARGB_Hintergrund() As String
            Get
                Return CType(Me("ARGB_Hintergrund"),String)
            End Get
            Set
                Me("ARGB_Hintergrund") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Anzahl Lizenzen")>  _
        Public Property Bezeichner13() As String
            Get
                Return CType(Me("Bezeichner13"),String)
            End Get
            Set
                Me("Bezeichner13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Kosten in")>  _
        Public Property Bezeichner14() As String
            Get
                Return CType(Me("Bezeichner14"),String)
            End Get
            Set
                Me("Bezeichner14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("EUR")>  _
        Public Property Bezeichner15() As String
            Get
                Return CType(Me("Bezeichner15"),String)
            End Get
            Set
                Me("Bezeichner15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/update/lizenzomat.ini")>  _
        Public Property UpdateAdresse() As String
            Get
                Return CType(Me("UpdateAdresse"),String)
            End Get
            Set
                Me("UpdateAdresse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("mail.pelbemex-nrw.de")>  _
        Public Property SmtpServer() As String
            Get
                Return CType(Me("SmtpServer"),String)
            End Get
            Set
                Me("SmtpServer") = value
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
        Friend ReadOnly Property Settings() As Global.Lizenzomat.My.MySettings
            Get
                Return Global.Lizenzomat.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
