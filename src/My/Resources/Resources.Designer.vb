Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            
            Get
                
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Ugarit.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                    
                End If
                Return resourceMan
                
            End Get
            
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                
                resourceCulture = value
                
            End Set
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property absmiley4() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Hyksos_von__Ahmose_I() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten_Hyksos von- Ahmose_I", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Karte() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten Karte", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Mittani() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten_Mittani", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Oberägypten() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten Oberägypten", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Ugarit() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten-Ugarit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Ugarit_palastruinen() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten Ugarit_palastruinen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Ugaritisch_alpha_beta_gamla_delta() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten Ugaritisch-alpha-beta-gamla-delta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Ugaritisch_alphabet() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten Ugaritisch_alphabet", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ägypten_Unterägypten() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ägypten Unterägypten", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Alphabet_Phönizisch_5Sprachen() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Alphabet_Phönizisch-5Sprachen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property AR01LG() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01LG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property AR01RG() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01RG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bartko03() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("bartko03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ladenstart() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("ladenstart", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Levante_miitelOst() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Levante-miitelOst", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property melrino03() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("melrino03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Syrien__latakia__ugarit_() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Syrien- latakia (ugarit)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Syrien_Bild_0863_Ugarit_Eingang() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Syrien_Bild-0863_Ugarit-Eingang", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Syrien_Bild_0891_Ugarit_Haus_von_Rapanou() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Syrien_Bild-0891_Ugarit-Haus von Rapanou", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Syrien_Bild_0900_Ugarit_Baal_Tempel() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Syrien_Bild-0900_Ugarit-Baal-Tempel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ugarit_alte_reiche() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("ugarit_alte-reiche", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Ugarit_Bild_0887_Bad() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("Ugarit_Bild-0887_Bad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ugarit_Hethiterreich() As System.Drawing.Bitmap
            
            Get
                Dim obj As Object = ResourceManager.GetObject("ugarit_Hethiterreich", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
            
        End Property
    End Module
End Namespace
