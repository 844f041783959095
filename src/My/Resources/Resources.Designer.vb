Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Champions_League.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property _09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Ajax_Amsterdam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ajax_Amsterdam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property applauso1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("applauso1", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property applauso2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("applauso2", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property applauso3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("applauso3", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property applauso4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("applauso4", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property applauso5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("applauso5", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Arsenal_Londra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arsenal_Londra", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Barcellona_Spagna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Barcellona_Spagna", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Bayer_Leverkusen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bayer_Leverkusen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Bayern_Monaco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bayern_Monaco", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Benfica_Lisbona() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Benfica_Lisbona", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Cagliari() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cagliari", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Chelsea_Londra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chelsea_Londra", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property colpo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("colpo", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property CoppaGialla() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoppaGialla", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property CoppaGiallabmp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoppaGiallabmp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property CoppaOro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoppaOro", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property CoppaVerde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoppaVerde", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Dinamo_Kiev() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dinamo_Kiev", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Dinamo_Zagarbria() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dinamo_Zagarbria", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property finale() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("finale", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property fischiofinale() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("fischiofinale", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property fischioiniziale() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("fischioiniziale", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property folla() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("folla", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Galatasaray_Istanbul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Galatasaray_Istanbul", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property golsubito() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("golsubito", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.IO.UnmanagedMemoryStream.
        ''' </summary>
        Friend ReadOnly Property inizio() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("inizio", resourceCulture)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Inter_F_C_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Inter_F_C_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Juventus_Torino() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Juventus_Torino", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Lazio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lazio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Lecce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lecce", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Liverpool_Inghilterra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Liverpool_Inghilterra", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Lokomotiv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lokomotiv", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Manchester_United() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Manchester_United", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Milan_A_C_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Milan_A_C_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Napoli_Calcio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Napoli_Calcio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Olympique_Marsiglia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Olympique_Marsiglia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Palermo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Palermo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Pallone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pallone", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Paris_Saint_Germain() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Paris_Saint_Germain", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Porto_FC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Porto_FC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Real_Madrid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Real_Madrid", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Roma_A_S_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Roma_A_S_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sampdoria_Genova() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sampdoria_Genova", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sfondo7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property SfondoPartita2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SfondoPartita2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Sparta_Praga() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sparta_Praga", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Steaua_Bucarest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Steaua_Bucarest", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Stella_Rossa_Belgrado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stella_Rossa_Belgrado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Tabellone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tabellone", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Torino_F_C_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Torino_F_C_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Udinese_Calcio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Udinese_Calcio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property Valencia_Spagna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Valencia_Spagna", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property vUEFA_Champions_League() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vUEFA_Champions_League", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property vUEFA_Finale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vUEFA_Finale", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property vUEFA_Info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vUEFA_Info", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property vUEFA_Quarti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vUEFA_Quarti", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        ''' </summary>
        Friend ReadOnly Property vUEFA_Semifinale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vUEFA_Semifinale", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
