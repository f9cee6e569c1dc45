Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Vaastu_Syvavo.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1__31_5x59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1) 31.5x59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10__23_5_x_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("10) 23.5 x 42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11__32_x_63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("11) 32 x 63", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12__36_x_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("12) 36 x 54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _13__25_5_x_55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("13) 25.5 x 55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _14__13_5_x_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("14) 13.5 x 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _15__25_5_x_39_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("15) 25.5 x 39.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16__24_5_x_52_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("16) 24.5 x 52.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _17__33_5_x_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("17) 33.5 x 37", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _18__36_x_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("18) 36 x 67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _19__23_5_x_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("19) 23.5 x 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2__17_5_x_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2) 17.5 x 30", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _20__31_5_x_22_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("20) 31.5 x 22.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _21__35_5_x_33_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("21) 35.5 x 33.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22__34_5_x_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("22) 34.5 x 35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _23__44_x_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("23) 44 x 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _24__30_x_45_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("24) 30 x 45.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _25__46_x_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("25) 46 x 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _26__43_x_59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("26) 43 x 59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _27__63_x_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("27) 63 x 44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _28__40_5_x_22_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("28) 40.5 x 22.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _29__32_x_23_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("29) 32 x 23.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3__29_x_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3) 29 x 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _30__40_x_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("30) 40 x 67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4__40_x_63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("4) 40 x 63", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5__41_x_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5) 41 x 67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6__26_x_53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("6) 26 x 53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7__24_x_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("7) 24 x 45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8__26_x_48_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("8) 26 x 48.5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9__29_5_x_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("9) 29.5 x 44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arg_compass_url() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arg-compass-url", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Background_20Well_20House() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Background%20Well%20House", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BedRm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BedRm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("btn", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cmpnd1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cmpnd1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cmpnd2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cmpnd2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DiningRm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DiningRm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DrawingRm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DrawingRm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FngSui() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FngSui", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iue9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iue9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kitchen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kitchen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kitchen1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kitchen1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LandPlotSlcn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LandPlotSlcn", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MainDr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MainDr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mainDrAbt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mainDrAbt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_1__18_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-1) 18 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_10__30_x_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-10) 30 x 60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_11__36_x_47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-11) 36 x 47", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_12__40_x_70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-12) 40 x 70", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_13__24_x_53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-13) 24 x 53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_14__25_x_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-14) 25 x 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_15__21_x_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-15) 21 x 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_16__40_x_74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-16) 40 x 74", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_17__32_x_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-17) 32 x 24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_18__30_x_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-18) 30 x 24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_19__38_x_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-19) 38 x 35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_2__31_X_61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-2) 31 X 61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_20__34_x_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-20) 34 x 35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_21__45_x_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-21) 45 x 30", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_22__44_x_56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-22) 44 x 56", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_23__57_x_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-23) 57 x 43", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_24__40_x_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-24) 40 x 23", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_25__27_x_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-25) 27 x 46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_26__26_x_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-26) 26 x 43", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_27__26_x_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-27) 26 x 51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_28__26_x41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-28) 26 x41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_29__24_x42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-29) 24 x42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_3__26_X_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-3) 26 X 42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_4__30_X_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-4) 30 X 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_5__15_X_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-5) 15 X 42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_6__33_X_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-6) 33 X 64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_7__15_X_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-7) 15 X 43", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_8__32_x_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-8) 32 x 48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_9__29_x_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-9) 29 x 38", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_E_Corner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-E_Corner", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N_W_Corner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("N-W_Corner", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_1__18_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-1) 18 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_10__35_X_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-10) 35 X 36", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_11__46_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-11) 46 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_12__42_X_57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-12) 42 X 57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_13__22_X_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-13) 22 X 36", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_14__35_X_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-14) 35 X 22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_2__25_X_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-2) 25 X 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_3__30_X_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-3) 30 X 51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_4__35_X_61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-4) 35 X 61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_5__40_X_65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-5) 40 X 65", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_7__27_X_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-7) 27 X 35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_8__38_X_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-8) 38 X 27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NE_9__35_X_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NE-9) 35 X 27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_1__18_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-1) 18 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_11__47_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-11) 47 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_13__31_X_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-13) 31 X 46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_14__61_X_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-14) 61 X 43", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_15__43_X_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-15) 43 X 60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_16__36_X_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-16) 36 X 23", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_17__22_X_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-17) 22 X 36", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_2__18_X_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-2) 18 X 30", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_3__26_X_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-3) 26 X 40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_4__31_X_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-4) 31 X 49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_5__35_X_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-5) 35 X 64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_6__38_X_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-6) 38 X 68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_7__40_X_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-7) 40 X 67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_8__35_X_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-8) 35 X 28", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NW_9__35_X_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW-9) 35 X 35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property obstcls() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("obstcls", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PujaRm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PujaRm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_1__36_X_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-1) 36 X 51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_10__30_X_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-10) 30 X 44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_11__15_X_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-11) 15 X 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_12__38_X_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-12) 38 X 64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_13__40_X_73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-13) 40 X 73", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_14__25_X_62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-14) 25 X 62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_15__25_X_57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-15) 25 X 57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_16__40_X_65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-16) 40 X 65", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_17__22_X_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-17) 22 X 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_18__30_X_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-18) 30 X 54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_2__18_X_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-2) 18 X 32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_3__35_X_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-3) 35 X 64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_4__28_X_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-4) 28 X 64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_5__37_X_62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-5) 37 X 62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_6__26_X_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-6) 26 X 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_7__32_X_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-7) 32 X 67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_8__29_X_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-8) 29 X 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_9__32_X_52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-9) 32 X 52", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_E_Corner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-E_Corner", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S_W_Corner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S-W_Corner", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_1__18_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-1) 18 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_2__25_X_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-2) 25 X 40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_3__29_X_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-3) 29 X 49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_4__40_X_66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-4) 40 X 66", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_6__39_X_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-6) 39 X 68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_7__36_X_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-7) 36 X 34", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SE_8__43_X_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SE-8) 43 X 60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slope7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Slope7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StdyRm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("StdyRm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Strcse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Strcse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Strong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Strong", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Survy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Survy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SW_1__18_X_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SW-1) 18 X 31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SW_2__30_X_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SW-2) 30 X 49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SW_3__35_X_62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SW-3) 35 X 62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SW_4__41_X_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SW-4) 41 X 68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SW_5__41_X_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SW-5) 41 X 68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tlyt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tlyt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Toilet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toilet", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vaastu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vaastu", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vaastuInt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vaastuInt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vastu2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vastu2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola10h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola10h", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola11N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola11N", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VeediShola9h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VeediShola9h", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_1__28_x_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-1) 28 x 46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_10__28_x_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-10) 28 x 44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_11__14_5_x_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-11) 14.5 x 48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_12__30_x_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-12) 30 x 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_13__35_x_65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-13) 35 x 65", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_14__40_5_x_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-14) 40.5 x 68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_15_22_x_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-15)22 x 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_16__26_x_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-16) 26 x 46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_17__26_X_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-17) 26 X 49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_18__24_X_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-18) 24 X 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_2__42_x_73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-2) 42 x 73", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_3__32_x_53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-3) 32 x 53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_4__28_x_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-4) 28 x 60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_5__28_x_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-5) 28 x 50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_6__26_x_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-6) 26 x 54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_7__28_x_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-7) 28 x 60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_8__29_x_56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-8) 29 x 56", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property w_9__25_x_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("w-9) 25 x 41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Wll7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wll7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
