Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Třída prostředku se jménem atd.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Vrací ResourceManager používanou touto třídou.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ElektroBasic.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Přepíše vlastnost CurrentUICulture aktuálního vlákna pro všechna
        '''  přidělení prostředků pomocí této třídy prostředků.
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
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aut2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aut2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aut21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aut21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LUPA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LUPA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NAMITKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NAMITKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navrhOP1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navrhOP1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property novy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("novy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property otevri() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("otevri", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PLUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PLUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PLUS1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PLUS1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pojistka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pojistka", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pozadi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pozadi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pozadiZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pozadiZ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property POZOR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POZOR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pruvodce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pruvodce", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RUKA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RUKA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RUKA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RUKA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TISK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TISK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ubytky1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ubytky1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ubytky2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ubytky2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ubytky3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ubytky3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ubytky4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ubytky4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ubytky5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ubytky5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ULOZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ULOZ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ULOZjako() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ULOZjako", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ZL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Hledá prostředek (Bitmap) typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ZP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
