Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CardDealer.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _02TwoofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02TwoofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _02TwoofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02TwoofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _02TwoofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02TwoofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _02TwoofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02TwoofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _03ThreeofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03ThreeofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _03ThreeofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03ThreeofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _03ThreeofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03ThreeofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _03ThreeofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03ThreeofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _04FourofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04FourofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _04FourofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04FourofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _04FourofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04FourofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _04FourofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04FourofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05FiveofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05FiveofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05FiveofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05FiveofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05FiveofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05FiveofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _05FiveofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05FiveofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06SixofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06SixofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06SixofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06SixofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06SixofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06SixofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _06SixofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06SixofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07SevenofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07SevenofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07SevenofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07SevenofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07SevenofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07SevenofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _07SevenofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07SevenofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08EightofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08EightofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08EightofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08EightofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08EightofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08EightofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _08EightofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08EightofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09NineofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09NineofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09NineofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09NineofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09NineofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09NineofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _09NineofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09NineofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10JackofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10JackofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10JackofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10JackofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10JackofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10JackofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10JackofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10JackofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10KingofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10KingofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10KingofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10KingofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10KingofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10KingofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10KingofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10KingofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10QueenofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10QueenofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10QueenofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10QueenofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10QueenofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10QueenofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10QueenofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10QueenofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10TenofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10TenofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10TenofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10TenofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10TenofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10TenofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10TenofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10TenofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11AceofClubs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11AceofClubs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11AceofDiamonds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11AceofDiamonds", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11AceofHearts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11AceofHearts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11AceofSpades() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11AceofSpades", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Joker1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Joker1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Joker2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Joker2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
