Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '<summary>
    '  Returns the cached ResourceManager instance used by this class.
    '</summary>
    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(AssemblyReferences.yv(-2098733187), GetType(ImageResources).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function

    '<summary>
    '  Returns the culture used for resource lookups.
    '</summary>
    Friend Function GetCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function

    '<summary>
    '  Overrides the current thread's CurrentUICulture property for all
    '  resource lookups using this strongly typed resource class.
    '</summary>
    Friend Sub SetCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap01() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098733289), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap02() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098733265), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap03() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734904), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap04() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734878), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap05() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734851), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap06() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734946), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap07() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734915), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap08() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735006), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap09() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735102), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap10() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735078), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap11() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735052), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap12() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734639), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap13() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734617), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap14() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734718), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap15() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734686), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734672), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap17() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734659), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap18() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734776), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap19() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734760), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap20() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734747), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap21() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734732), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap22() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734845), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap23() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734829), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap24() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734811), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap25() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734793), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap26() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734392), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap27() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734378), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap28() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734363), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap29() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734350), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap30() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734458), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap31() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734427), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734414), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap33() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734526), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap34() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734515), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap35() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734499), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap36() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734482), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap37() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734466), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap38() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734581), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap39() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734568), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap40() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734555), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap41() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734540), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap42() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734530), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap43() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734123), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap44() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734106), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap45() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734085), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap46() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734196), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap47() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098747750), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap48() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734183), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap49() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734169), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap50() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734154), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap51() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734266), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap52() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734252), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap53() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734238), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap54() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734224), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap55() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734335), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap56() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734320), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap57() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734301), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap58() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098734287), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap59() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735934), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap60() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735905), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap61() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735888), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap62() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735999), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap63() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735981), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap64() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735963), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap65() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098735945), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap66() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736055), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap67() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736037), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap68() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736024), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap69() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736010), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap70() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736126), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap71() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736107), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend Function ResourceBitmap72() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(AssemblyReferences.yv(-2098736086), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
End Module
