Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Lizenzomat.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _37_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_37_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _41_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_41_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Aktivierung() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aktivierung", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Antenne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Antenne", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property camera_klick() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("camera_klick", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DatenbankUpdate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DatenbankUpdate", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property download_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download_ok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Entypo_e778_0__32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Entypo_e778_0__32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property et_line_e006_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("et_line_e006_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Fehler() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fehler", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f007_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f007_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f00d_0__32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f00d_0__32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f016_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f016_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f040_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f040_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f0c5_0__20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f0c5_0__20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f0c5_0__24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f0c5_0__24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f0c7_0__32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f0c7_0__32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property FontAwesome_f181_0__32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FontAwesome_f181_0__32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Haken() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Haken", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hg1a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hg1a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hg2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hg2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hg3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hg3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property hghead2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hghead2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property icomoon_e631_0__32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icomoon_e631_0__32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property KeinBild() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KeinBild", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property KeinBild2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KeinBild2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kopieren48a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kopieren48a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property linecons_e008_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linecons_e008_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property linecons_e023_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linecons_e023_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property linecons_e02f_0__32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linecons_e02f_0__32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property linie_kurz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linie_kurz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property linie_lang() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("linie_lang", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Lizenzartenliste() As String
            Get
                Return ResourceManager.GetString("Lizenzartenliste", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NewUpdate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NewUpdate", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property OK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ok32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rbHG9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rbHG9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typicons_e081_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typicons_e081_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typicons_e0d2_0__48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typicons_e0d2_0__48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WolkeDel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WolkeDel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WolkeDown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WolkeDown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WolkeUp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WolkeUp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
