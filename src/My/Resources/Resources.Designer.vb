Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("_20Card.Resources", GetType(Resources).Assembly)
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

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property _20cardIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_20cardIcon", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autobackpix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autobackpix", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autoplayback() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autoplayback", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autoplaydown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autoplaydown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property autoplaylit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("autoplaylit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property betonedown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("betonedown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property betonelit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("betonelit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cancelautodown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cancelautodown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cancelautolit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cancelautolit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cashoutdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cashoutdown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cashoutlit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cashoutlit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chrome() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chrome", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clearallcards() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clearallcards", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clearthiscard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clearthiscard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitB", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitD", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitJ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitJ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitP", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitQ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HitT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HitT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jackpotgif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jackpotgif", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jackpotgif1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jackpotgif1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Main_Back2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Main_Back2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property markallsame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("markallsame", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property markcardsdim() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("markcardsdim", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property markcardsdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("markcardsdown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property markcardslit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("markcardslit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property marked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("marked", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedB", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedD", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedJ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedJ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedMulti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedMulti", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedMultilit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedMultilit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedP", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedQ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedS", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MarkedT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MarkedT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n23", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n28", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n30", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n33", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n34", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n36", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n37", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n38", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n39", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n43", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n47", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n52", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n56", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n58", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n63", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n65", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n66", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n69", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n70", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n71", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n72", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n73", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n74", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n75", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n76", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n77", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n78", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n79", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n80", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property n9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("n9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property newmoney2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("newmoney2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property optionsdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("optionsdown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property optionslit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("optionslit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property playmaxdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("playmaxdown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property playmaxlit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("playmaxlit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property randomall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("randomall", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property randomthisboard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("randomthisboard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property runautodown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("runautodown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property runautolit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("runautolit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property speedbutton_copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("speedbutton_copy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property startdim() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("startdim", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property startdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("startdown", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property startlit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("startlit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopaNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopaNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopaNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopaNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopaNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopaNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopaNormallit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopaNormallit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopbNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopbNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopbNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopbNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopbNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopbNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopbNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopbNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopcNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopcNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopcNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopcNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopcNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopcNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopcNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopcNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopdNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopdNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopdNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopdNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopdNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopdNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopdNormallitl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopdNormallitl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopeNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopeNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopeNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopeNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopeNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopeNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopeNormallitl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopeNormallitl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopfNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopfNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopfNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopfNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopfNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopfNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopfNormallitl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopfNormallitl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopgNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopgNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopgNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopgNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopgNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopgNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopgNormallitl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopgNormallitl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TophNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TophNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TophNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TophNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TophNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TophNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TophNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TophNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopiNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopiNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopiNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopiNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopiNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopiNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopiNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopiNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopjNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopjNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopjNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopjNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopjNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopjNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopjNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopjNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopkNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopkNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopkNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopkNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopkNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopkNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopkNormallit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopkNormallit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToplNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToplNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToplNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToplNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToplNormal_lit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToplNormal_lit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToplNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToplNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopmNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopmNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopmNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopmNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopmNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopmNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopmNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopmNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopnNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopnNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopnNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopnNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopnNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopnNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopnNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopnNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopONormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopONormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopONormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopONormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopONormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopONormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopONormallitl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopONormallitl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToppNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToppNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToppNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToppNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToppNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToppNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToppNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToppNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopqNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopqNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopqNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopqNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopqNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopqNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopqNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopqNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToprNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToprNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToprNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToprNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToprNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToprNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToprNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToprNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopsNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopsNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopsNormal_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopsNormal_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopsNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopsNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TopsNormalllit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TopsNormalllit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToptNorma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToptNorma_down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToptNormal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToptNormal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToptNormal_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToptNormal_up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ToptNormallit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ToptNormallit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
