Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TriEdirDll.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        
        Friend ReadOnly Property acres() As String
            Get
                Return ResourceManager.GetString("acres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ADD_CRV_DETS() As String
            Get
                Return ResourceManager.GetString("ADD_CRV_DETS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AREABYCO_AREA() As String
            Get
                Return ResourceManager.GetString("AREABYCO_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AREABYCO_CENTX() As String
            Get
                Return ResourceManager.GetString("AREABYCO_CENTX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AREABYCO_CENTY() As String
            Get
                Return ResourceManager.GetString("AREABYCO_CENTY", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property atmospheres() As String
            Get
                Return ResourceManager.GetString("atmospheres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AUTHCODE() As String
            Get
                Return ResourceManager.GetString("AUTHCODE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AUTHCODE_WRONG() As String
            Get
                Return ResourceManager.GetString("AUTHCODE_WRONG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bar() As String
            Get
                Return ResourceManager.GetString("bar", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BFC_CalcOpt_0_TEXT() As String
            Get
                Return ResourceManager.GetString("BFC_CalcOpt_0_TEXT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BFC_CALCOPT1_TEXT() As String
            Get
                Return ResourceManager.GetString("BFC_CALCOPT1_TEXT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BREAK_1() As String
            Get
                Return ResourceManager.GetString("BREAK_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property British_Thermal_Units() As String
            Get
                Return ResourceManager.GetString("British_Thermal_Units", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property calories_food() As String
            Get
                Return ResourceManager.GetString("calories_food", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property calories_heat() As String
            Get
                Return ResourceManager.GetString("calories_heat", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property carat() As String
            Get
                Return ResourceManager.GetString("carat", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Celsius() As String
            Get
                Return ResourceManager.GetString("Celsius", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property chains() As String
            Get
                Return ResourceManager.GetString("chains", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CI_1() As String
            Get
                Return ResourceManager.GetString("CI_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CI_2() As String
            Get
                Return ResourceManager.GetString("CI_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CI_3() As String
            Get
                Return ResourceManager.GetString("CI_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CI_4() As String
            Get
                Return ResourceManager.GetString("CI_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CLIP_ERROR_1() As String
            Get
                Return ResourceManager.GetString("CLIP_ERROR_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cubic_centimetres() As String
            Get
                Return ResourceManager.GetString("cubic_centimetres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cubic_feet() As String
            Get
                Return ResourceManager.GetString("cubic_feet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cubic_inches() As String
            Get
                Return ResourceManager.GetString("cubic_inches", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cubic_metres() As String
            Get
                Return ResourceManager.GetString("cubic_metres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cubic_yards() As String
            Get
                Return ResourceManager.GetString("cubic_yards", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_AL() As String
            Get
                Return ResourceManager.GetString("CURVE_AL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_AS() As String
            Get
                Return ResourceManager.GetString("CURVE_AS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_CL() As String
            Get
                Return ResourceManager.GetString("CURVE_CL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_CLAPC() As String
            Get
                Return ResourceManager.GetString("CURVE_CLAPC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_CrL() As String
            Get
                Return ResourceManager.GetString("CURVE_CrL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_PA() As String
            Get
                Return ResourceManager.GetString("CURVE_PA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_PC() As String
            Get
                Return ResourceManager.GetString("CURVE_PC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_Rad() As String
            Get
                Return ResourceManager.GetString("CURVE_Rad", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_SA() As String
            Get
                Return ResourceManager.GetString("CURVE_SA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_SC() As String
            Get
                Return ResourceManager.GetString("CURVE_SC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVE_TL() As String
            Get
                Return ResourceManager.GetString("CURVE_TL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property CURVEFIT_CFIT() As String
            Get
                Return ResourceManager.GetString("CURVEFIT_CFIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DEC_PLACES() As String
            Get
                Return ResourceManager.GetString("DEC_PLACES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_A() As String
            Get
                Return ResourceManager.GetString("DISP_A", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_B() As String
            Get
                Return ResourceManager.GetString("DISP_B", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_C() As String
            Get
                Return ResourceManager.GetString("DISP_C", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_D() As String
            Get
                Return ResourceManager.GetString("DISP_D", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_E() As String
            Get
                Return ResourceManager.GetString("DISP_E", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_F() As String
            Get
                Return ResourceManager.GetString("DISP_F", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_G() As String
            Get
                Return ResourceManager.GetString("DISP_G", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_H() As String
            Get
                Return ResourceManager.GetString("DISP_H", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_I() As String
            Get
                Return ResourceManager.GetString("DISP_I", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_J() As String
            Get
                Return ResourceManager.GetString("DISP_J", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_K() As String
            Get
                Return ResourceManager.GetString("DISP_K", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_L() As String
            Get
                Return ResourceManager.GetString("DISP_L", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_M() As String
            Get
                Return ResourceManager.GetString("DISP_M", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_N() As String
            Get
                Return ResourceManager.GetString("DISP_N", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_O() As String
            Get
                Return ResourceManager.GetString("DISP_O", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_P() As String
            Get
                Return ResourceManager.GetString("DISP_P", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_Q() As String
            Get
                Return ResourceManager.GetString("DISP_Q", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_R() As String
            Get
                Return ResourceManager.GetString("DISP_R", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_S() As String
            Get
                Return ResourceManager.GetString("DISP_S", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_T() As String
            Get
                Return ResourceManager.GetString("DISP_T", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_U() As String
            Get
                Return ResourceManager.GetString("DISP_U", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_V() As String
            Get
                Return ResourceManager.GetString("DISP_V", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_W() As String
            Get
                Return ResourceManager.GetString("DISP_W", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_X() As String
            Get
                Return ResourceManager.GetString("DISP_X", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_Y() As String
            Get
                Return ResourceManager.GetString("DISP_Y", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DISP_Z() As String
            Get
                Return ResourceManager.GetString("DISP_Z", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp1() As String
            Get
                Return ResourceManager.GetString("dp1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp2() As String
            Get
                Return ResourceManager.GetString("dp2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp3() As String
            Get
                Return ResourceManager.GetString("dp3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp4() As String
            Get
                Return ResourceManager.GetString("dp4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp5() As String
            Get
                Return ResourceManager.GetString("dp5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp6() As String
            Get
                Return ResourceManager.GetString("dp6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dp7() As String
            Get
                Return ResourceManager.GetString("dp7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dyne() As String
            Get
                Return ResourceManager.GetString("dyne", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_2PtI() As String
            Get
                Return ResourceManager.GetString("EC_2PtI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_3D() As String
            Get
                Return ResourceManager.GetString("EC_3D", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_4Pt() As String
            Get
                Return ResourceManager.GetString("EC_4Pt", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ABC() As String
            Get
                Return ResourceManager.GetString("EC_ABC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ABOUT() As String
            Get
                Return ResourceManager.GetString("EC_ABOUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Ack() As String
            Get
                Return ResourceManager.GetString("EC_Ack", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADD() As String
            Get
                Return ResourceManager.GetString("EC_ADD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Add_Tea() As String
            Get
                Return ResourceManager.GetString("EC_Add_Tea", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE_0() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE_1() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE_2() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE_COLIN() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE_COLIN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE_COORD() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE_COORD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDCURVE_Q() As String
            Get
                Return ResourceManager.GetString("EC_ADDCURVE_Q", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_AddGroup() As String
            Get
                Return ResourceManager.GetString("EC_AddGroup", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_AddLevel() As String
            Get
                Return ResourceManager.GetString("EC_AddLevel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ADDRESS() As String
            Get
                Return ResourceManager.GetString("EC_ADDRESS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_AddUnit() As String
            Get
                Return ResourceManager.GetString("EC_AddUnit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Adjust() As String
            Get
                Return ResourceManager.GetString("EC_Adjust", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Advert() As String
            Get
                Return ResourceManager.GetString("EC_Advert", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ALT() As String
            Get
                Return ResourceManager.GetString("EC_ALT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ANGLE_FORMAT() As String
            Get
                Return ResourceManager.GetString("EC_ANGLE_FORMAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ASCII() As String
            Get
                Return ResourceManager.GetString("EC_ASCII", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_BACK() As String
            Get
                Return ResourceManager.GetString("EC_BACK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Base() As String
            Get
                Return ResourceManager.GetString("EC_Base", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Blank() As String
            Get
                Return ResourceManager.GetString("EC_Blank", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_BRG() As String
            Get
                Return ResourceManager.GetString("EC_BRG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_BS() As String
            Get
                Return ResourceManager.GetString("EC_BS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Calc() As String
            Get
                Return ResourceManager.GetString("EC_Calc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Calc2() As String
            Get
                Return ResourceManager.GetString("EC_Calc2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Cancel() As String
            Get
                Return ResourceManager.GetString("EC_Cancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Cartesian() As String
            Get
                Return ResourceManager.GetString("EC_Cartesian", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CAT_ML() As String
            Get
                Return ResourceManager.GetString("EC_CAT_ML", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CAT_MPL() As String
            Get
                Return ResourceManager.GetString("EC_CAT_MPL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CAT_PL() As String
            Get
                Return ResourceManager.GetString("EC_CAT_PL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CAT_SAG() As String
            Get
                Return ResourceManager.GetString("EC_CAT_SAG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CAT_Tension() As String
            Get
                Return ResourceManager.GetString("EC_CAT_Tension", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CENT_X() As String
            Get
                Return ResourceManager.GetString("EC_CENT_X", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CENT_Y() As String
            Get
                Return ResourceManager.GetString("EC_CENT_Y", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CENTROID() As String
            Get
                Return ResourceManager.GetString("EC_CENTROID", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CF_BFC() As String
            Get
                Return ResourceManager.GetString("EC_CF_BFC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CF_BFL() As String
            Get
                Return ResourceManager.GetString("EC_CF_BFL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CF_BFR() As String
            Get
                Return ResourceManager.GetString("EC_CF_BFR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CHANGE() As String
            Get
                Return ResourceManager.GetString("EC_CHANGE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CI_LoI() As String
            Get
                Return ResourceManager.GetString("EC_CI_LoI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Close() As String
            Get
                Return ResourceManager.GetString("EC_Close", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CLOSE_ALL() As String
            Get
                Return ResourceManager.GetString("EC_CLOSE_ALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CLOSING() As String
            Get
                Return ResourceManager.GetString("EC_CLOSING", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CODE() As String
            Get
                Return ResourceManager.GetString("EC_CODE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Coffe() As String
            Get
                Return ResourceManager.GetString("EC_Coffe", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_COORD() As String
            Get
                Return ResourceManager.GetString("EC_COORD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Copy() As String
            Get
                Return ResourceManager.GetString("EC_Copy", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_COPYUTIL() As String
            Get
                Return ResourceManager.GetString("EC_COPYUTIL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_COPYUTILS() As String
            Get
                Return ResourceManager.GetString("EC_COPYUTILS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CRAP_1() As String
            Get
                Return ResourceManager.GetString("EC_CRAP_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CRAP_2() As String
            Get
                Return ResourceManager.GetString("EC_CRAP_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Cubic_Interpolation() As String
            Get
                Return ResourceManager.GetString("EC_Cubic_Interpolation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CUBINT_1() As String
            Get
                Return ResourceManager.GetString("EC_CUBINT_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CUBINT_2() As String
            Get
                Return ResourceManager.GetString("EC_CUBINT_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE() As String
            Get
                Return ResourceManager.GetString("EC_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_ARCLEN() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_ARCLEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_END() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_END", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_F() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_F", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_F1() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_F1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_F2() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_F2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_F3() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_F3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_F4() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_F4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_FIT() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_FIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_INTERVAL() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_INTERVAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_IP1() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_IP1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_IP2() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_IP2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_MAXRADIUS() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_MAXRADIUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_RADIUS() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_RADIUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_REPEAT() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_REPEAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVE_START() As String
            Get
                Return ResourceManager.GetString("EC_CURVE_START", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CURVETEXT() As String
            Get
                Return ResourceManager.GetString("EC_CURVETEXT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_CUT() As String
            Get
                Return ResourceManager.GetString("EC_CUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DaO() As String
            Get
                Return ResourceManager.GetString("EC_DaO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Date() As String
            Get
                Return ResourceManager.GetString("EC_Date", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DD_MM_SS() As String
            Get
                Return ResourceManager.GetString("EC_DD_MM_SS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DDMMSS() As String
            Get
                Return ResourceManager.GetString("EC_DDMMSS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DECDEG() As String
            Get
                Return ResourceManager.GetString("EC_DECDEG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Declination() As String
            Get
                Return ResourceManager.GetString("EC_Declination", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DEG() As String
            Get
                Return ResourceManager.GetString("EC_DEG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DELETE() As String
            Get
                Return ResourceManager.GetString("EC_DELETE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DELSTN() As String
            Get
                Return ResourceManager.GetString("EC_DELSTN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Dis() As String
            Get
                Return ResourceManager.GetString("EC_Dis", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DIST() As String
            Get
                Return ResourceManager.GetString("EC_DIST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Draw_Arc() As String
            Get
                Return ResourceManager.GetString("EC_Draw_Arc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Drink() As String
            Get
                Return ResourceManager.GetString("EC_Drink", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DTM_VREP() As String
            Get
                Return ResourceManager.GetString("EC_DTM_VREP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_DXF() As String
            Get
                Return ResourceManager.GetString("EC_DXF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_EDIT() As String
            Get
                Return ResourceManager.GetString("EC_EDIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_EDIT_ERR() As String
            Get
                Return ResourceManager.GetString("EC_EDIT_ERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ERR_UNKNOWN() As String
            Get
                Return ResourceManager.GetString("EC_ERR_UNKNOWN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_ESC() As String
            Get
                Return ResourceManager.GetString("EC_ESC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_EXIT() As String
            Get
                Return ResourceManager.GetString("EC_EXIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Factor() As String
            Get
                Return ResourceManager.GetString("EC_Factor", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_File() As String
            Get
                Return ResourceManager.GetString("EC_File", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Finished() As String
            Get
                Return ResourceManager.GetString("EC_Finished", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Fit_Curve() As String
            Get
                Return ResourceManager.GetString("EC_Fit_Curve", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Fit_Spiral() As String
            Get
                Return ResourceManager.GetString("EC_Fit_Spiral", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Footer() As String
            Get
                Return ResourceManager.GetString("EC_Footer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Footer1() As String
            Get
                Return ResourceManager.GetString("EC_Footer1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_From() As String
            Get
                Return ResourceManager.GetString("EC_From", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_FS() As String
            Get
                Return ResourceManager.GetString("EC_FS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_GRAD() As String
            Get
                Return ResourceManager.GetString("EC_GRAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_GRAD1() As String
            Get
                Return ResourceManager.GetString("EC_GRAD1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_GRADS() As String
            Get
                Return ResourceManager.GetString("EC_GRADS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Group() As String
            Get
                Return ResourceManager.GetString("EC_Group", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_HELP() As String
            Get
                Return ResourceManager.GetString("EC_HELP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_HPC() As String
            Get
                Return ResourceManager.GetString("EC_HPC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Ht() As String
            Get
                Return ResourceManager.GetString("EC_Ht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IC_S1() As String
            Get
                Return ResourceManager.GetString("EC_IC_S1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IG_S2() As String
            Get
                Return ResourceManager.GetString("EC_IG_S2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IMPORT() As String
            Get
                Return ResourceManager.GetString("EC_IMPORT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_INSERT() As String
            Get
                Return ResourceManager.GetString("EC_INSERT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Instrument() As String
            Get
                Return ResourceManager.GetString("EC_Instrument", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_INT() As String
            Get
                Return ResourceManager.GetString("EC_INT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_INT_INC() As String
            Get
                Return ResourceManager.GetString("EC_INT_INC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Intersection() As String
            Get
                Return ResourceManager.GetString("EC_Intersection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_INV() As String
            Get
                Return ResourceManager.GetString("EC_INV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_D1() As String
            Get
                Return ResourceManager.GetString("EC_IS_D1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_D2() As String
            Get
                Return ResourceManager.GetString("EC_IS_D2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_EC1() As String
            Get
                Return ResourceManager.GetString("EC_IS_EC1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_EC2() As String
            Get
                Return ResourceManager.GetString("EC_IS_EC2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_IP() As String
            Get
                Return ResourceManager.GetString("EC_IS_IP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_S1() As String
            Get
                Return ResourceManager.GetString("EC_IS_S1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_S2() As String
            Get
                Return ResourceManager.GetString("EC_IS_S2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_TC1() As String
            Get
                Return ResourceManager.GetString("EC_IS_TC1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_IS_TC2() As String
            Get
                Return ResourceManager.GetString("EC_IS_TC2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_KRYPT1() As String
            Get
                Return ResourceManager.GetString("EC_KRYPT1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_KRYPT2() As String
            Get
                Return ResourceManager.GetString("EC_KRYPT2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_KRYPT3() As String
            Get
                Return ResourceManager.GetString("EC_KRYPT3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_KRYPT4() As String
            Get
                Return ResourceManager.GetString("EC_KRYPT4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_KRYPT5() As String
            Get
                Return ResourceManager.GetString("EC_KRYPT5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Latitude() As String
            Get
                Return ResourceManager.GetString("EC_Latitude", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LEV_DELETE() As String
            Get
                Return ResourceManager.GetString("EC_LEV_DELETE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LEV_DELETE_1() As String
            Get
                Return ResourceManager.GetString("EC_LEV_DELETE_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LEV_IMPNRG() As String
            Get
                Return ResourceManager.GetString("EC_LEV_IMPNRG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LEV_SAVE() As String
            Get
                Return ResourceManager.GetString("EC_LEV_SAVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_0() As String
            Get
                Return ResourceManager.GetString("EC_LIC_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_1() As String
            Get
                Return ResourceManager.GetString("EC_LIC_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_10() As String
            Get
                Return ResourceManager.GetString("EC_LIC_10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_11() As String
            Get
                Return ResourceManager.GetString("EC_LIC_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_12() As String
            Get
                Return ResourceManager.GetString("EC_LIC_12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_13() As String
            Get
                Return ResourceManager.GetString("EC_LIC_13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_14() As String
            Get
                Return ResourceManager.GetString("EC_LIC_14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_15() As String
            Get
                Return ResourceManager.GetString("EC_LIC_15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_16() As String
            Get
                Return ResourceManager.GetString("EC_LIC_16", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_17() As String
            Get
                Return ResourceManager.GetString("EC_LIC_17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_18() As String
            Get
                Return ResourceManager.GetString("EC_LIC_18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_2() As String
            Get
                Return ResourceManager.GetString("EC_LIC_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_3() As String
            Get
                Return ResourceManager.GetString("EC_LIC_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_4() As String
            Get
                Return ResourceManager.GetString("EC_LIC_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_5() As String
            Get
                Return ResourceManager.GetString("EC_LIC_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_6() As String
            Get
                Return ResourceManager.GetString("EC_LIC_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_7() As String
            Get
                Return ResourceManager.GetString("EC_LIC_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_8() As String
            Get
                Return ResourceManager.GetString("EC_LIC_8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LIC_9() As String
            Get
                Return ResourceManager.GetString("EC_LIC_9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Licence() As String
            Get
                Return ResourceManager.GetString("EC_Licence", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Local_SF() As String
            Get
                Return ResourceManager.GetString("EC_Local_SF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LONGITUDE() As String
            Get
                Return ResourceManager.GetString("EC_LONGITUDE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LSqF() As String
            Get
                Return ResourceManager.GetString("EC_LSqF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_LTF() As String
            Get
                Return ResourceManager.GetString("EC_LTF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_M2I_CONVERTFROM() As String
            Get
                Return ResourceManager.GetString("EC_M2I_CONVERTFROM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_M2I_CONVERTTO() As String
            Get
                Return ResourceManager.GetString("EC_M2I_CONVERTTO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_M2I_PRINT() As String
            Get
                Return ResourceManager.GetString("EC_M2I_PRINT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_M2I_RESULT() As String
            Get
                Return ResourceManager.GetString("EC_M2I_RESULT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_M2I_TEXT() As String
            Get
                Return ResourceManager.GetString("EC_M2I_TEXT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_M2I_VALUE() As String
            Get
                Return ResourceManager.GetString("EC_M2I_VALUE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_MEAN() As String
            Get
                Return ResourceManager.GetString("EC_MEAN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Measure() As String
            Get
                Return ResourceManager.GetString("EC_Measure", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_MERTIC() As String
            Get
                Return ResourceManager.GetString("EC_MERTIC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Add_curve() As String
            Get
                Return ResourceManager.GetString("EC_Message_Add_curve", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Area_by_cords() As String
            Get
                Return ResourceManager.GetString("EC_Message_Area_by_cords", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Best_fit_circle() As String
            Get
                Return ResourceManager.GetString("EC_Message_Best_fit_circle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Best_fit_line() As String
            Get
                Return ResourceManager.GetString("EC_Message_Best_fit_line", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Best_fit_points() As String
            Get
                Return ResourceManager.GetString("EC_Message_Best_fit_points", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Catenary() As String
            Get
                Return ResourceManager.GetString("EC_Message_Catenary", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Cubic_interpolate() As String
            Get
                Return ResourceManager.GetString("EC_Message_Cubic_interpolate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Curve() As String
            Get
                Return ResourceManager.GetString("EC_Message_Curve", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_DTM_Volume() As String
            Get
                Return ResourceManager.GetString("EC_Message_DTM_Volume", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Dxf_viewer() As String
            Get
                Return ResourceManager.GetString("EC_Message_Dxf_viewer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_File_utils() As String
            Get
                Return ResourceManager.GetString("EC_Message_File_utils", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Fit_curve() As String
            Get
                Return ResourceManager.GetString("EC_Message_Fit_curve", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Fit_spiral() As String
            Get
                Return ResourceManager.GetString("EC_Message_Fit_spiral", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Intersection_of_gradients() As String
            Get
                Return ResourceManager.GetString("EC_Message_Intersection_of_gradients", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Intersections() As String
            Get
                Return ResourceManager.GetString("EC_Message_Intersections", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Least_squares() As String
            Get
                Return ResourceManager.GetString("EC_Message_Least_squares", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Level_book() As String
            Get
                Return ResourceManager.GetString("EC_Message_Level_book", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Linear_interpolate() As String
            Get
                Return ResourceManager.GetString("EC_Message_Linear_interpolate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Movie() As String
            Get
                Return ResourceManager.GetString("EC_Message_Movie", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_MX_viewer() As String
            Get
                Return ResourceManager.GetString("EC_Message_MX_viewer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Offsets() As String
            Get
                Return ResourceManager.GetString("EC_Message_Offsets", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Parabolic_interpolate() As String
            Get
                Return ResourceManager.GetString("EC_Message_Parabolic_interpolate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Parallel_lines() As String
            Get
                Return ResourceManager.GetString("EC_Message_Parallel_lines", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_PRC_RPC() As String
            Get
                Return ResourceManager.GetString("EC_Message_PRC_RPC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_RA_triangle() As String
            Get
                Return ResourceManager.GetString("EC_Message_RA_triangle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Reduce_field_obs() As String
            Get
                Return ResourceManager.GetString("EC_Message_Reduce_field_obs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Resection() As String
            Get
                Return ResourceManager.GetString("EC_Message_Resection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Scalene_triangle() As String
            Get
                Return ResourceManager.GetString("EC_Message_Scalene_triangle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Star_Az() As String
            Get
                Return ResourceManager.GetString("EC_Message_Star_Az", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Top() As String
            Get
                Return ResourceManager.GetString("EC_Message_Top", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Transform_points() As String
            Get
                Return ResourceManager.GetString("EC_Message_Transform_points", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Trapezoidal_area_volume() As String
            Get
                Return ResourceManager.GetString("EC_Message_Trapezoidal_area_volume", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Traverse() As String
            Get
                Return ResourceManager.GetString("EC_Message_Traverse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_Unit_convertor() As String
            Get
                Return ResourceManager.GetString("EC_Message_Unit_convertor", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Message_WGS84() As String
            Get
                Return ResourceManager.GetString("EC_Message_WGS84", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Milk() As String
            Get
                Return ResourceManager.GetString("EC_Milk", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_MX() As String
            Get
                Return ResourceManager.GetString("EC_MX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_NEW() As String
            Get
                Return ResourceManager.GetString("EC_NEW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_NEWSTN() As String
            Get
                Return ResourceManager.GetString("EC_NEWSTN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_NoAdvertText() As String
            Get
                Return ResourceManager.GetString("EC_NoAdvertText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_NOTE() As String
            Get
                Return ResourceManager.GetString("EC_NOTE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_NUML() As String
            Get
                Return ResourceManager.GetString("EC_NUML", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_ARC1() As String
            Get
                Return ResourceManager.GetString("EC_OFF_ARC1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_ARC2() As String
            Get
                Return ResourceManager.GetString("EC_OFF_ARC2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_CIRC() As String
            Get
                Return ResourceManager.GetString("EC_OFF_CIRC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_CLOTH() As String
            Get
                Return ResourceManager.GetString("EC_OFF_CLOTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_LTYPE() As String
            Get
                Return ResourceManager.GetString("EC_OFF_LTYPE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_Pt1() As String
            Get
                Return ResourceManager.GetString("EC_OFF_Pt1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_Pt2() As String
            Get
                Return ResourceManager.GetString("EC_OFF_Pt2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OFF_STRAIGHT() As String
            Get
                Return ResourceManager.GetString("EC_OFF_STRAIGHT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Offsets() As String
            Get
                Return ResourceManager.GetString("EC_Offsets", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OK() As String
            Get
                Return ResourceManager.GetString("EC_OK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OPEN() As String
            Get
                Return ResourceManager.GetString("EC_OPEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Opt_1() As String
            Get
                Return ResourceManager.GetString("EC_Opt_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Opt_2() As String
            Get
                Return ResourceManager.GetString("EC_Opt_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_OPTIONS() As String
            Get
                Return ResourceManager.GetString("EC_OPTIONS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Origin() As String
            Get
                Return ResourceManager.GetString("EC_Origin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Other() As String
            Get
                Return ResourceManager.GetString("EC_Other", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_P1() As String
            Get
                Return ResourceManager.GetString("EC_P1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_P2() As String
            Get
                Return ResourceManager.GetString("EC_P2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_P3() As String
            Get
                Return ResourceManager.GetString("EC_P3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_P4() As String
            Get
                Return ResourceManager.GetString("EC_P4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_P6() As String
            Get
                Return ResourceManager.GetString("EC_P6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Parabolic_Curve() As String
            Get
                Return ResourceManager.GetString("EC_Parabolic_Curve", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Parallax() As String
            Get
                Return ResourceManager.GetString("EC_Parallax", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PARALLEL() As String
            Get
                Return ResourceManager.GetString("EC_PARALLEL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Paste() As String
            Get
                Return ResourceManager.GetString("EC_Paste", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PATH() As String
            Get
                Return ResourceManager.GetString("EC_PATH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PATH_3() As String
            Get
                Return ResourceManager.GetString("EC_PATH_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PATH_4() As String
            Get
                Return ResourceManager.GetString("EC_PATH_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PATH_5() As String
            Get
                Return ResourceManager.GetString("EC_PATH_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Pause() As String
            Get
                Return ResourceManager.GetString("EC_Pause", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PC_ENT() As String
            Get
                Return ResourceManager.GetString("EC_PC_ENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PC_ER() As String
            Get
                Return ResourceManager.GetString("EC_PC_ER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PC_GRAD() As String
            Get
                Return ResourceManager.GetString("EC_PC_GRAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PC_GRAD2() As String
            Get
                Return ResourceManager.GetString("EC_PC_GRAD2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PC_LoC() As String
            Get
                Return ResourceManager.GetString("EC_PC_LoC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PC_TP() As String
            Get
                Return ResourceManager.GetString("EC_PC_TP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PLAN_AREA() As String
            Get
                Return ResourceManager.GetString("EC_PLAN_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Points() As String
            Get
                Return ResourceManager.GetString("EC_Points", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Polar() As String
            Get
                Return ResourceManager.GetString("EC_Polar", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_POLREC() As String
            Get
                Return ResourceManager.GetString("EC_POLREC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PP_Setting() As String
            Get
                Return ResourceManager.GetString("EC_PP_Setting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_PREVIEW() As String
            Get
                Return ResourceManager.GetString("EC_PREVIEW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Print() As String
            Get
                Return ResourceManager.GetString("EC_Print", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RA() As String
            Get
                Return ResourceManager.GetString("EC_RA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RA_TEXT_1() As String
            Get
                Return ResourceManager.GetString("EC_RA_TEXT_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RAD() As String
            Get
                Return ResourceManager.GetString("EC_RAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RAD3() As String
            Get
                Return ResourceManager.GetString("EC_RAD3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RADIANS() As String
            Get
                Return ResourceManager.GetString("EC_RADIANS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RECALC() As String
            Get
                Return ResourceManager.GetString("EC_RECALC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Redraw() As String
            Get
                Return ResourceManager.GetString("EC_Redraw", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Refraction() As String
            Get
                Return ResourceManager.GetString("EC_Refraction", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_REG_1() As String
            Get
                Return ResourceManager.GetString("EC_REG_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_REG_2() As String
            Get
                Return ResourceManager.GetString("EC_REG_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_REG_3() As String
            Get
                Return ResourceManager.GetString("EC_REG_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_REG_4() As String
            Get
                Return ResourceManager.GetString("EC_REG_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Rem() As String
            Get
                Return ResourceManager.GetString("EC_Rem", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RES_AR() As String
            Get
                Return ResourceManager.GetString("EC_RES_AR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RES_OP() As String
            Get
                Return ResourceManager.GetString("EC_RES_OP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RES_P1() As String
            Get
                Return ResourceManager.GetString("EC_RES_P1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RES_P2() As String
            Get
                Return ResourceManager.GetString("EC_RES_P2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RES_P3() As String
            Get
                Return ResourceManager.GetString("EC_RES_P3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RESTORE() As String
            Get
                Return ResourceManager.GetString("EC_RESTORE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RESULTS() As String
            Get
                Return ResourceManager.GetString("EC_RESULTS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Resume() As String
            Get
                Return ResourceManager.GetString("EC_Resume", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RL() As String
            Get
                Return ResourceManager.GetString("EC_RL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC() As String
            Get
                Return ResourceManager.GetString("EC_RPC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text_2() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text_3() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text_4() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text_5() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text_6() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_RPC_Text_7() As String
            Get
                Return ResourceManager.GetString("EC_RPC_Text_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SA_1() As String
            Get
                Return ResourceManager.GetString("EC_SA_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SA_CC() As String
            Get
                Return ResourceManager.GetString("EC_SA_CC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_save() As String
            Get
                Return ResourceManager.GetString("EC_save", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SAVEAS() As String
            Get
                Return ResourceManager.GetString("EC_SAVEAS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SAVEFILE() As String
            Get
                Return ResourceManager.GetString("EC_SAVEFILE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SCAL() As String
            Get
                Return ResourceManager.GetString("EC_SCAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SCAL_ALT() As String
            Get
                Return ResourceManager.GetString("EC_SCAL_ALT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SCAL_AREA() As String
            Get
                Return ResourceManager.GetString("EC_SCAL_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SCAL_TEXT() As String
            Get
                Return ResourceManager.GetString("EC_SCAL_TEXT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Seconds() As String
            Get
                Return ResourceManager.GetString("EC_Seconds", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Select() As String
            Get
                Return ResourceManager.GetString("EC_Select", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Setting() As String
            Get
                Return ResourceManager.GetString("EC_Setting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Sex() As String
            Get
                Return ResourceManager.GetString("EC_Sex", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Special() As String
            Get
                Return ResourceManager.GetString("EC_Special", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_STAFF() As String
            Get
                Return ResourceManager.GetString("EC_STAFF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_STAR_COSH() As String
            Get
                Return ResourceManager.GetString("EC_STAR_COSH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_STAR_COTH() As String
            Get
                Return ResourceManager.GetString("EC_STAR_COTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_StartUnit() As String
            Get
                Return ResourceManager.GetString("EC_StartUnit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_STN() As String
            Get
                Return ResourceManager.GetString("EC_STN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Sugar() As String
            Get
                Return ResourceManager.GetString("EC_Sugar", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SUR_1() As String
            Get
                Return ResourceManager.GetString("EC_SUR_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SUR_2() As String
            Get
                Return ResourceManager.GetString("EC_SUR_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SUR_AREA() As String
            Get
                Return ResourceManager.GetString("EC_SUR_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_SWEB() As String
            Get
                Return ResourceManager.GetString("EC_SWEB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Tea() As String
            Get
                Return ResourceManager.GetString("EC_Tea", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TEA_MAKE() As String
            Get
                Return ResourceManager.GetString("EC_TEA_MAKE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Tea_Name() As String
            Get
                Return ResourceManager.GetString("EC_Tea_Name", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TGT() As String
            Get
                Return ResourceManager.GetString("EC_TGT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Time() As String
            Get
                Return ResourceManager.GetString("EC_Time", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_To() As String
            Get
                Return ResourceManager.GetString("EC_To", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_CURVE() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_DISP() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_DISP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_REFLECT() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_REFLECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_ROTATE() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_ROTATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_SCALE() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_SCALE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_SHIFT() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_SHIFT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANS_TP() As String
            Get
                Return ResourceManager.GetString("EC_TRANS_TP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRANSFORM() As String
            Get
                Return ResourceManager.GetString("EC_TRANSFORM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAP() As String
            Get
                Return ResourceManager.GetString("EC_TRAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAP_EA() As String
            Get
                Return ResourceManager.GetString("EC_TRAP_EA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAP_PRIS() As String
            Get
                Return ResourceManager.GetString("EC_TRAP_PRIS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAP_TITLE() As String
            Get
                Return ResourceManager.GetString("EC_TRAP_TITLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAS_FP() As String
            Get
                Return ResourceManager.GetString("EC_TRAS_FP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAV_1() As String
            Get
                Return ResourceManager.GetString("EC_TRAV_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAV_ANTICLOCK() As String
            Get
                Return ResourceManager.GetString("EC_TRAV_ANTICLOCK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAV_BB() As String
            Get
                Return ResourceManager.GetString("EC_TRAV_BB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAV_CLOCK() As String
            Get
                Return ResourceManager.GetString("EC_TRAV_CLOCK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAV_PB() As String
            Get
                Return ResourceManager.GetString("EC_TRAV_PB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_TRAV_POINT() As String
            Get
                Return ResourceManager.GetString("EC_TRAV_POINT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Unit() As String
            Get
                Return ResourceManager.GetString("EC_Unit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Utils() As String
            Get
                Return ResourceManager.GetString("EC_Utils", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_VA() As String
            Get
                Return ResourceManager.GetString("EC_VA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Version() As String
            Get
                Return ResourceManager.GetString("EC_Version", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_VOL_FILL() As String
            Get
                Return ResourceManager.GetString("EC_VOL_FILL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_VOL_GS() As String
            Get
                Return ResourceManager.GetString("EC_VOL_GS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_VOL_REDRAW() As String
            Get
                Return ResourceManager.GetString("EC_VOL_REDRAW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_VOL_SUR_1() As String
            Get
                Return ResourceManager.GetString("EC_VOL_SUR_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_VOL_SUR_2() As String
            Get
                Return ResourceManager.GetString("EC_VOL_SUR_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EC_Zoom() As String
            Get
                Return ResourceManager.GetString("EC_Zoom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EDIT_DELETE_CURRENT_ROW() As String
            Get
                Return ResourceManager.GetString("EDIT_DELETE_CURRENT_ROW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EDIT_DELETE_ROW() As String
            Get
                Return ResourceManager.GetString("EDIT_DELETE_ROW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EDIT_INSERT_ROW() As String
            Get
                Return ResourceManager.GetString("EDIT_INSERT_ROW", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EDIT_INSERT_ROW_Q() As String
            Get
                Return ResourceManager.GetString("EDIT_INSERT_ROW_Q", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property electron_volt() As String
            Get
                Return ResourceManager.GetString("electron_volt", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ergs() As String
            Get
                Return ResourceManager.GetString("ergs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1001() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1001", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1001b() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1001b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1002() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1002", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1003() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1003", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1004() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1004", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1006() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1006", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1007() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1007", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1007b() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1007b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1008() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1008", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1009() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1009", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_11() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_1100() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_1100", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_14() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_20477() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_20477", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_20478() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_20478", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_24574() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_24574", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_28660() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_28660", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_28663() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_28663", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_28664() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_28664", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_28665() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_28665", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_28669() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_28669", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30000() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30002() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30002", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30003() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30003", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30004() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30004", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30008() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30008", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30011() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30011", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30013() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30013", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_30015() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_30015", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_31645() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_31645", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_31646() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_31646", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_31659() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_31659", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_320() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_320", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_321() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_321", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_32755() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_32755", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_340() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_340", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_342() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_342", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_360() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_360", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_361() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_361", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_363() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_363", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_364() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_364", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_380() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_380", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_382() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_382", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_384() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_384", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_400() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_400", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_401() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_401", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_420() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_420", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_430() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_430", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_460() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_460", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_480() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_480", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_481() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_481", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_482() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_482", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_5() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_520() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_520", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_53() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_53", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_53a() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_53a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_54() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_54", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_55() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_55", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_57() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_57", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_58() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_58", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_6() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_61() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_61", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_62() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_62", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_64() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_64", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_68() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_68", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_7() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_70() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_70", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_71() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_71", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_74() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_74", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_75() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_75", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_75a() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_75a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_76() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_76", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_DDL() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_DDL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_Else() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_Else", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_OLE() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_OLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Error_Const_Error_Standard() As String
            Get
                Return ResourceManager.GetString("Error_Const_Error_Standard", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property EXP_GRAD() As String
            Get
                Return ResourceManager.GetString("EXP_GRAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Fahrenheit() As String
            Get
                Return ResourceManager.GetString("Fahrenheit", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fathoms() As String
            Get
                Return ResourceManager.GetString("fathoms", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property feet() As String
            Get
                Return ResourceManager.GetString("feet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property feet_per_second() As String
            Get
                Return ResourceManager.GetString("feet_per_second", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fluid_ounces() As String
            Get
                Return ResourceManager.GetString("fluid_ounces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FO_UNKOWN() As String
            Get
                Return ResourceManager.GetString("FO_UNKOWN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property foot_pounds() As String
            Get
                Return ResourceManager.GetString("foot_pounds", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_E_ERR() As String
            Get
                Return ResourceManager.GetString("GEN_E_ERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_EAST() As String
            Get
                Return ResourceManager.GetString("GEN_EAST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_ERR() As String
            Get
                Return ResourceManager.GetString("GEN_ERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Gen_Error_Const_Error_Not_Installed() As String
            Get
                Return ResourceManager.GetString("Gen_Error_Const_Error_Not_Installed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Gen_Error_Const_No_Licence_Msg() As String
            Get
                Return ResourceManager.GetString("Gen_Error_Const_No_Licence_Msg", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_HTDIFF() As String
            Get
                Return ResourceManager.GetString("GEN_HTDIFF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_LENGTH() As String
            Get
                Return ResourceManager.GetString("GEN_LENGTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_LEVEL() As String
            Get
                Return ResourceManager.GetString("GEN_LEVEL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_MISCLOSE() As String
            Get
                Return ResourceManager.GetString("GEN_MISCLOSE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_N_ERR() As String
            Get
                Return ResourceManager.GetString("GEN_N_ERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_NAME() As String
            Get
                Return ResourceManager.GetString("GEN_NAME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_NORTH() As String
            Get
                Return ResourceManager.GetString("GEN_NORTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_OCC() As String
            Get
                Return ResourceManager.GetString("GEN_OCC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_REDUCE() As String
            Get
                Return ResourceManager.GetString("GEN_REDUCE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_REM() As String
            Get
                Return ResourceManager.GetString("GEN_REM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GEN_RPCPRC() As String
            Get
                Return ResourceManager.GetString("GEN_RPCPRC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRAD_1IN_CAPTION() As String
            Get
                Return ResourceManager.GetString("GRAD_1IN_CAPTION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRAD_OPT_0() As String
            Get
                Return ResourceManager.GetString("GRAD_OPT_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRAD_OPT_1() As String
            Get
                Return ResourceManager.GetString("GRAD_OPT_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRAD_OPT_2() As String
            Get
                Return ResourceManager.GetString("GRAD_OPT_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRAD_PERCENT_CAPTION() As String
            Get
                Return ResourceManager.GetString("GRAD_PERCENT_CAPTION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRAD_SLOPE_CAPTION() As String
            Get
                Return ResourceManager.GetString("GRAD_SLOPE_CAPTION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property grams() As String
            Get
                Return ResourceManager.GetString("grams", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRID_COL_MAX() As String
            Get
                Return ResourceManager.GetString("GRID_COL_MAX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GRID_ROW_MAX() As String
            Get
                Return ResourceManager.GetString("GRID_ROW_MAX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hectares() As String
            Get
                Return ResourceManager.GetString("hectares", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property horsepower() As String
            Get
                Return ResourceManager.GetString("horsepower", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hundredweight() As String
            Get
                Return ResourceManager.GetString("hundredweight", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property inches() As String
            Get
                Return ResourceManager.GetString("inches", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Initcode() As String
            Get
                Return ResourceManager.GetString("Initcode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_DIST_ON_CURVE() As String
            Get
                Return ResourceManager.GetString("INTERSEC_DIST_ON_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_FINAL_BRG() As String
            Get
                Return ResourceManager.GetString("INTERSEC_FINAL_BRG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_FINAL_RAD() As String
            Get
                Return ResourceManager.GetString("INTERSEC_FINAL_RAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_INIT_BRG() As String
            Get
                Return ResourceManager.GetString("INTERSEC_INIT_BRG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_INIT_RAD() As String
            Get
                Return ResourceManager.GetString("INTERSEC_INIT_RAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_ISEC_2_CURVES() As String
            Get
                Return ResourceManager.GetString("INTERSEC_ISEC_2_CURVES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_NO_ISEC() As String
            Get
                Return ResourceManager.GetString("INTERSEC_NO_ISEC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_ONLY_ISEC() As String
            Get
                Return ResourceManager.GetString("INTERSEC_ONLY_ISEC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_ORIGIN_BRG() As String
            Get
                Return ResourceManager.GetString("INTERSEC_ORIGIN_BRG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_ORIGIN_DIST() As String
            Get
                Return ResourceManager.GetString("INTERSEC_ORIGIN_DIST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INTERSEC_WHICH_ISEC() As String
            Get
                Return ResourceManager.GetString("INTERSEC_WHICH_ISEC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property joules() As String
            Get
                Return ResourceManager.GetString("joules", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Kelvin() As String
            Get
                Return ResourceManager.GetString("Kelvin", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kilograms() As String
            Get
                Return ResourceManager.GetString("kilograms", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kilojoules() As String
            Get
                Return ResourceManager.GetString("kilojoules", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kilometres() As String
            Get
                Return ResourceManager.GetString("kilometres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kilometres_per_hour() As String
            Get
                Return ResourceManager.GetString("kilometres_per_hour", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kilowatt_hours() As String
            Get
                Return ResourceManager.GetString("kilowatt_hours", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property kilowatts() As String
            Get
                Return ResourceManager.GetString("kilowatts", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property knots() As String
            Get
                Return ResourceManager.GetString("knots", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LB_ADJ() As String
            Get
                Return ResourceManager.GetString("LB_ADJ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LB_CL() As String
            Get
                Return ResourceManager.GetString("LB_CL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LB_F() As String
            Get
                Return ResourceManager.GetString("LB_F", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LB_LDIFF() As String
            Get
                Return ResourceManager.GetString("LB_LDIFF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LB_LTF() As String
            Get
                Return ResourceManager.GetString("LB_LTF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LB_T() As String
            Get
                Return ResourceManager.GetString("LB_T", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEAD_ZERO() As String
            Get
                Return ResourceManager.GetString("LEAD_ZERO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_ADJ() As String
            Get
                Return ResourceManager.GetString("LEV_ADJ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_BACK() As String
            Get
                Return ResourceManager.GetString("LEV_BACK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_CLASS() As String
            Get
                Return ResourceManager.GetString("LEV_CLASS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_DIST_BCK() As String
            Get
                Return ResourceManager.GetString("LEV_DIST_BCK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_DIST_FWD() As String
            Get
                Return ResourceManager.GetString("LEV_DIST_FWD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_DIST_INT() As String
            Get
                Return ResourceManager.GetString("LEV_DIST_INT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_FORE() As String
            Get
                Return ResourceManager.GetString("LEV_FORE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_HT() As String
            Get
                Return ResourceManager.GetString("LEV_HT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_INT() As String
            Get
                Return ResourceManager.GetString("LEV_INT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_Notes() As String
            Get
                Return ResourceManager.GetString("LEV_Notes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_PT() As String
            Get
                Return ResourceManager.GetString("LEV_PT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_RED() As String
            Get
                Return ResourceManager.GetString("LEV_RED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LEV_RISEFALL() As String
            Get
                Return ResourceManager.GetString("LEV_RISEFALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property litres() As String
            Get
                Return ResourceManager.GetString("litres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_DE() As String
            Get
                Return ResourceManager.GetString("LSF_DE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_DL() As String
            Get
                Return ResourceManager.GetString("LSF_DL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_DN() As String
            Get
                Return ResourceManager.GetString("LSF_DN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Match() As String
            Get
                Return ResourceManager.GetString("LSF_Match", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_OE() As String
            Get
                Return ResourceManager.GetString("LSF_OE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_OL() As String
            Get
                Return ResourceManager.GetString("LSF_OL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_ON() As String
            Get
                Return ResourceManager.GetString("LSF_ON", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Orig() As String
            Get
                Return ResourceManager.GetString("LSF_Orig", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_RE() As String
            Get
                Return ResourceManager.GetString("LSF_RE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_RES() As String
            Get
                Return ResourceManager.GetString("LSF_RES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_RL() As String
            Get
                Return ResourceManager.GetString("LSF_RL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_RN() As String
            Get
                Return ResourceManager.GetString("LSF_RN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Rotate() As String
            Get
                Return ResourceManager.GetString("LSF_Rotate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Rotate_From() As String
            Get
                Return ResourceManager.GetString("LSF_Rotate_From", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Scale() As String
            Get
                Return ResourceManager.GetString("LSF_Scale", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Scale_From() As String
            Get
                Return ResourceManager.GetString("LSF_Scale_From", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Shift() As String
            Get
                Return ResourceManager.GetString("LSF_Shift", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Shift_E() As String
            Get
                Return ResourceManager.GetString("LSF_Shift_E", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Shift_L() As String
            Get
                Return ResourceManager.GetString("LSF_Shift_L", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Shift_N() As String
            Get
                Return ResourceManager.GetString("LSF_Shift_N", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Target() As String
            Get
                Return ResourceManager.GetString("LSF_Target", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Tilt() As String
            Get
                Return ResourceManager.GetString("LSF_Tilt", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Tilt_E() As String
            Get
                Return ResourceManager.GetString("LSF_Tilt_E", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Tilt_L() As String
            Get
                Return ResourceManager.GetString("LSF_Tilt_L", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSF_Tilt_N() As String
            Get
                Return ResourceManager.GetString("LSF_Tilt_N", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSQFIT_HERR() As String
            Get
                Return ResourceManager.GetString("LSQFIT_HERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LSQFIT_VERR() As String
            Get
                Return ResourceManager.GetString("LSQFIT_VERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property METR_IMP_FACTOR() As String
            Get
                Return ResourceManager.GetString("METR_IMP_FACTOR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property METR_IMP_IDLE() As String
            Get
                Return ResourceManager.GetString("METR_IMP_IDLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property METR_IMP_TABLE_TITLE() As String
            Get
                Return ResourceManager.GetString("METR_IMP_TABLE_TITLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property metres() As String
            Get
                Return ResourceManager.GetString("metres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property metres_per_second() As String
            Get
                Return ResourceManager.GetString("metres_per_second", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property metric_horsepower() As String
            Get
                Return ResourceManager.GetString("metric_horsepower", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property miles() As String
            Get
                Return ResourceManager.GetString("miles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property miles_per_hour() As String
            Get
                Return ResourceManager.GetString("miles_per_hour", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property millimetres() As String
            Get
                Return ResourceManager.GetString("millimetres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mm_mercury_at_0C() As String
            Get
                Return ResourceManager.GetString("mm_mercury_at_0C", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MOSS_ERR_1() As String
            Get
                Return ResourceManager.GetString("MOSS_ERR_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MOSS_READ() As String
            Get
                Return ResourceManager.GetString("MOSS_READ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_AMBIGUOUS_TRI() As String
            Get
                Return ResourceManager.GetString("MSG_AMBIGUOUS_TRI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_BAD_PROFILE_KEY() As String
            Get
                Return ResourceManager.GetString("MSG_BAD_PROFILE_KEY", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_BAD_RIGHT_TRI() As String
            Get
                Return ResourceManager.GetString("MSG_BAD_RIGHT_TRI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_BAD_SCALENE_TRI() As String
            Get
                Return ResourceManager.GetString("MSG_BAD_SCALENE_TRI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_BAD_TAN() As String
            Get
                Return ResourceManager.GetString("MSG_BAD_TAN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_BAD_TRI() As String
            Get
                Return ResourceManager.GetString("MSG_BAD_TRI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CAFF_BLACK() As String
            Get
                Return ResourceManager.GetString("MSG_CAFF_BLACK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CAFF_WHITE() As String
            Get
                Return ResourceManager.GetString("MSG_CAFF_WHITE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CALCULATING_VOLUME() As String
            Get
                Return ResourceManager.GetString("MSG_CALCULATING_VOLUME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CANT_PRINT_CONV_TABLE() As String
            Get
                Return ResourceManager.GetString("MSG_CANT_PRINT_CONV_TABLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CAT_MASS_TOO_BIG() As String
            Get
                Return ResourceManager.GetString("MSG_CAT_MASS_TOO_BIG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CAT_TENSION_INSUFFICIENT() As String
            Get
                Return ResourceManager.GetString("MSG_CAT_TENSION_INSUFFICIENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CAT_TOO_LONG() As String
            Get
                Return ResourceManager.GetString("MSG_CAT_TOO_LONG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CHAINAGE_OFF_CURVE() As String
            Get
                Return ResourceManager.GetString("MSG_CHAINAGE_OFF_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CHAINAGES_DISORDERED() As String
            Get
                Return ResourceManager.GetString("MSG_CHAINAGES_DISORDERED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CHANGE_TO() As String
            Get
                Return ResourceManager.GetString("MSG_CHANGE_TO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CIRCLE_STRAIGHT() As String
            Get
                Return ResourceManager.GetString("MSG_CIRCLE_STRAIGHT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_CURVE_LEN_BIG() As String
            Get
                Return ResourceManager.GetString("MSG_CURVE_LEN_BIG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_DEGREES_WHOLE_NUMBER() As String
            Get
                Return ResourceManager.GetString("MSG_DEGREES_WHOLE_NUMBER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_DIST_DISORDERED() As String
            Get
                Return ResourceManager.GetString("MSG_DIST_DISORDERED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_DRINK_OTHER() As String
            Get
                Return ResourceManager.GetString("MSG_DRINK_OTHER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_DRINKS_REQUIRED() As String
            Get
                Return ResourceManager.GetString("MSG_DRINKS_REQUIRED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_ERROR_TERSE() As String
            Get
                Return ResourceManager.GetString("MSG_ERROR_TERSE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_EXCESS_BEARING() As String
            Get
                Return ResourceManager.GetString("MSG_EXCESS_BEARING", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_GENERIC_VARNAME() As String
            Get
                Return ResourceManager.GetString("MSG_GENERIC_VARNAME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_I_AM_NOT_A_NUMBER() As String
            Get
                Return ResourceManager.GetString("MSG_I_AM_NOT_A_NUMBER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_I_AM_NOT_AN_INTEGER() As String
            Get
                Return ResourceManager.GetString("MSG_I_AM_NOT_AN_INTEGER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INSUFFICIENT_PARAMS() As String
            Get
                Return ResourceManager.GetString("MSG_INSUFFICIENT_PARAMS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INTERSECT_OUTSIDE() As String
            Get
                Return ResourceManager.GetString("MSG_INTERSECT_OUTSIDE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INTERSECT_OUTSIDE_CURVE() As String
            Get
                Return ResourceManager.GetString("MSG_INTERSECT_OUTSIDE_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INVALID_BEARING() As String
            Get
                Return ResourceManager.GetString("MSG_INVALID_BEARING", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INVALID_NUMBER() As String
            Get
                Return ResourceManager.GetString("MSG_INVALID_NUMBER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INVALID_PARAMS() As String
            Get
                Return ResourceManager.GetString("MSG_INVALID_PARAMS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INVALID_PROLOGUE() As String
            Get
                Return ResourceManager.GetString("MSG_INVALID_PROLOGUE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_INVALID_TITLE() As String
            Get
                Return ResourceManager.GetString("MSG_INVALID_TITLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_IRREGULAR_CHS() As String
            Get
                Return ResourceManager.GetString("MSG_IRREGULAR_CHS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_IS_CORRECT() As String
            Get
                Return ResourceManager.GetString("MSG_IS_CORRECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_KEEP_IN_BOUNDS() As String
            Get
                Return ResourceManager.GetString("MSG_KEEP_IN_BOUNDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_LEV_ILLEGITIMATE() As String
            Get
                Return ResourceManager.GetString("MSG_LEV_ILLEGITIMATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_LICENSEE() As String
            Get
                Return ResourceManager.GetString("MSG_LICENSEE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_LINES_CROSS() As String
            Get
                Return ResourceManager.GetString("MSG_LINES_CROSS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MINUTES_WHOLE_NUMBER() As String
            Get
                Return ResourceManager.GetString("MSG_MINUTES_WHOLE_NUMBER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MISSING_LFILE() As String
            Get
                Return ResourceManager.GetString("MSG_MISSING_LFILE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MISSING_LFILE2() As String
            Get
                Return ResourceManager.GetString("MSG_MISSING_LFILE2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MUST_BE_BETWEEN() As String
            Get
                Return ResourceManager.GetString("MSG_MUST_BE_BETWEEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MUST_BE_INTEGER() As String
            Get
                Return ResourceManager.GetString("MSG_MUST_BE_INTEGER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MUST_BE_LESS() As String
            Get
                Return ResourceManager.GetString("MSG_MUST_BE_LESS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_MUST_BE_MORE() As String
            Get
                Return ResourceManager.GetString("MSG_MUST_BE_MORE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_GRAD_INTERSECT() As String
            Get
                Return ResourceManager.GetString("MSG_NO_GRAD_INTERSECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_INTERSECT() As String
            Get
                Return ResourceManager.GetString("MSG_NO_INTERSECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_KETTLE_1() As String
            Get
                Return ResourceManager.GetString("MSG_NO_KETTLE_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_KETTLE_2() As String
            Get
                Return ResourceManager.GetString("MSG_NO_KETTLE_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_KETTLE_3() As String
            Get
                Return ResourceManager.GetString("MSG_NO_KETTLE_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_KETTLE_4() As String
            Get
                Return ResourceManager.GetString("MSG_NO_KETTLE_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_KETTLE_5() As String
            Get
                Return ResourceManager.GetString("MSG_NO_KETTLE_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_KETTLE_6() As String
            Get
                Return ResourceManager.GetString("MSG_NO_KETTLE_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_TEAPOT() As String
            Get
                Return ResourceManager.GetString("MSG_NO_TEAPOT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_NO_THANKS() As String
            Get
                Return ResourceManager.GetString("MSG_NO_THANKS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_PARAB_INSUFFICIENT_1() As String
            Get
                Return ResourceManager.GetString("MSG_PARAB_INSUFFICIENT_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_PARAB_INSUFFICIENT_2() As String
            Get
                Return ResourceManager.GetString("MSG_PARAB_INSUFFICIENT_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_PARAB_INSUFFICIENT_3() As String
            Get
                Return ResourceManager.GetString("MSG_PARAB_INSUFFICIENT_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_PARAB_RADIUS_SHORT() As String
            Get
                Return ResourceManager.GetString("MSG_PARAB_RADIUS_SHORT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_PIRATE() As String
            Get
                Return ResourceManager.GetString("MSG_PIRATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_POINTS_COINCIDENT() As String
            Get
                Return ResourceManager.GetString("MSG_POINTS_COINCIDENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_POINTS_COLINEAR() As String
            Get
                Return ResourceManager.GetString("MSG_POINTS_COLINEAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_POISONED_POTABLE() As String
            Get
                Return ResourceManager.GetString("MSG_POISONED_POTABLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_RADII_DIFF_SIGNS() As String
            Get
                Return ResourceManager.GetString("MSG_RADII_DIFF_SIGNS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_RADII_SAME() As String
            Get
                Return ResourceManager.GetString("MSG_RADII_SAME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_RC_ILLEGITIMATE() As String
            Get
                Return ResourceManager.GetString("MSG_RC_ILLEGITIMATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_ROTTEN_TEA() As String
            Get
                Return ResourceManager.GetString("MSG_ROTTEN_TEA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_SECONDS_NUMBER() As String
            Get
                Return ResourceManager.GetString("MSG_SECONDS_NUMBER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_SPECIAL_ORDER() As String
            Get
                Return ResourceManager.GetString("MSG_SPECIAL_ORDER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_SPIN_CHANGE() As String
            Get
                Return ResourceManager.GetString("MSG_SPIN_CHANGE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_SPIRAL_TOO_LONG() As String
            Get
                Return ResourceManager.GetString("MSG_SPIRAL_TOO_LONG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_TEA_BLACK() As String
            Get
                Return ResourceManager.GetString("MSG_TEA_BLACK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_TEA_WHITE() As String
            Get
                Return ResourceManager.GetString("MSG_TEA_WHITE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_TRI_AREA_TOO_BIG() As String
            Get
                Return ResourceManager.GetString("MSG_TRI_AREA_TOO_BIG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_UNITS_NOT_DEFINED() As String
            Get
                Return ResourceManager.GetString("MSG_UNITS_NOT_DEFINED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MSG_WHOSE_TURN() As String
            Get
                Return ResourceManager.GetString("MSG_WHOSE_TURN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MX_EXTR_1() As String
            Get
                Return ResourceManager.GetString("MX_EXTR_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MX_EXTR_2() As String
            Get
                Return ResourceManager.GetString("MX_EXTR_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MX_EXTR_3() As String
            Get
                Return ResourceManager.GetString("MX_EXTR_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MX_EXTR_ERR() As String
            Get
                Return ResourceManager.GetString("MX_EXTR_ERR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property MX_EXTR_LINE() As String
            Get
                Return ResourceManager.GetString("MX_EXTR_LINE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nautical_miles() As String
            Get
                Return ResourceManager.GetString("nautical_miles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Newton() As String
            Get
                Return ResourceManager.GetString("Newton", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property NUMBER_FORMAT() As String
            Get
                Return ResourceManager.GetString("NUMBER_FORMAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_ARC_DIST() As String
            Get
                Return ResourceManager.GetString("OFFSET_ARC_DIST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_NTH_POINT_ARC() As String
            Get
                Return ResourceManager.GetString("OFFSET_NTH_POINT_ARC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_NTH_POINT_LINE() As String
            Get
                Return ResourceManager.GetString("OFFSET_NTH_POINT_LINE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_OFFPLAN() As String
            Get
                Return ResourceManager.GetString("OFFSET_OFFPLAN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_OFFVERT() As String
            Get
                Return ResourceManager.GetString("OFFSET_OFFVERT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_PLAN_DIST() As String
            Get
                Return ResourceManager.GetString("OFFSET_PLAN_DIST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OFFSET_PT_NUM() As String
            Get
                Return ResourceManager.GetString("OFFSET_PT_NUM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OPTIONS() As String
            Get
                Return ResourceManager.GetString("OPTIONS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ounces() As String
            Get
                Return ResourceManager.GetString("ounces", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PAN2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PAN2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Pascal() As String
            Get
                Return ResourceManager.GetString("Pascal", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property poundal() As String
            Get
                Return ResourceManager.GetString("poundal", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pounds() As String
            Get
                Return ResourceManager.GetString("pounds", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pounds_per_square_inch() As String
            Get
                Return ResourceManager.GetString("pounds_per_square_inch", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_COLOR() As String
            Get
                Return ResourceManager.GetString("PROP_COLOR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_LAYER() As String
            Get
                Return ResourceManager.GetString("PROP_LAYER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_LINE() As String
            Get
                Return ResourceManager.GetString("PROP_LINE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_LT() As String
            Get
                Return ResourceManager.GetString("PROP_LT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_NoP() As String
            Get
                Return ResourceManager.GetString("PROP_NoP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_PNT() As String
            Get
                Return ResourceManager.GetString("PROP_PNT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PROP_VISI() As String
            Get
                Return ResourceManager.GetString("PROP_VISI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Pwrd1() As String
            Get
                Return ResourceManager.GetString("Pwrd1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PWrd2() As String
            Get
                Return ResourceManager.GetString("PWrd2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PWrd3() As String
            Get
                Return ResourceManager.GetString("PWrd3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PWrd4() As String
            Get
                Return ResourceManager.GetString("PWrd4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_ANGLE() As String
            Get
                Return ResourceManager.GetString("QTY_ANGLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_ARC() As String
            Get
                Return ResourceManager.GetString("QTY_ARC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_AREA() As String
            Get
                Return ResourceManager.GetString("QTY_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_CHORD() As String
            Get
                Return ResourceManager.GetString("QTY_CHORD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_CURVE_LEN() As String
            Get
                Return ResourceManager.GetString("QTY_CURVE_LEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_DECLINATION() As String
            Get
                Return ResourceManager.GetString("QTY_DECLINATION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_DEPTH() As String
            Get
                Return ResourceManager.GetString("QTY_DEPTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_DIRECTION() As String
            Get
                Return ResourceManager.GetString("QTY_DIRECTION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_DISTANCE() As String
            Get
                Return ResourceManager.GetString("QTY_DISTANCE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_GRADIENT() As String
            Get
                Return ResourceManager.GetString("QTY_GRADIENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_INCREMENT() As String
            Get
                Return ResourceManager.GetString("QTY_INCREMENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_INTERVAL() As String
            Get
                Return ResourceManager.GetString("QTY_INTERVAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_LATITUDE() As String
            Get
                Return ResourceManager.GetString("QTY_LATITUDE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_LENGTH() As String
            Get
                Return ResourceManager.GetString("QTY_LENGTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_LEVEL() As String
            Get
                Return ResourceManager.GetString("QTY_LEVEL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_MASS() As String
            Get
                Return ResourceManager.GetString("QTY_MASS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_OFFSET() As String
            Get
                Return ResourceManager.GetString("QTY_OFFSET", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_PARA_CORR() As String
            Get
                Return ResourceManager.GetString("QTY_PARA_CORR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_RADIUS() As String
            Get
                Return ResourceManager.GetString("QTY_RADIUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_REF_CORR() As String
            Get
                Return ResourceManager.GetString("QTY_REF_CORR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SCALE() As String
            Get
                Return ResourceManager.GetString("QTY_SCALE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SHIFT() As String
            Get
                Return ResourceManager.GetString("QTY_SHIFT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SHORT_ARC() As String
            Get
                Return ResourceManager.GetString("QTY_SHORT_ARC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SHORT_CHORD() As String
            Get
                Return ResourceManager.GetString("QTY_SHORT_CHORD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SIDE_LENGTH() As String
            Get
                Return ResourceManager.GetString("QTY_SIDE_LENGTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SLOPE() As String
            Get
                Return ResourceManager.GetString("QTY_SLOPE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SPIRAL_IN() As String
            Get
                Return ResourceManager.GetString("QTY_SPIRAL_IN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_SPIRAL_OUT() As String
            Get
                Return ResourceManager.GetString("QTY_SPIRAL_OUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_TANGENT() As String
            Get
                Return ResourceManager.GetString("QTY_TANGENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_TENSION() As String
            Get
                Return ResourceManager.GetString("QTY_TENSION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_TIME() As String
            Get
                Return ResourceManager.GetString("QTY_TIME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property QTY_VALUE() As String
            Get
                Return ResourceManager.GetString("QTY_VALUE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property rEc1() As String
            Get
                Return ResourceManager.GetString("rEc1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property rEc2() As String
            Get
                Return ResourceManager.GetString("rEc2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RECT2POL_CLOCKWISE() As String
            Get
                Return ResourceManager.GetString("RECT2POL_CLOCKWISE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RECT2POL_WIDDERSHINS() As String
            Get
                Return ResourceManager.GetString("RECT2POL_WIDDERSHINS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RECT2POL_XAXIS() As String
            Get
                Return ResourceManager.GetString("RECT2POL_XAXIS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RECT2POL_YAXIS() As String
            Get
                Return ResourceManager.GetString("RECT2POL_YAXIS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RESECTIO_OCCUPIED() As String
            Get
                Return ResourceManager.GetString("RESECTIO_OCCUPIED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RESECTIO_OR() As String
            Get
                Return ResourceManager.GetString("RESECTIO_OR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RESECTIO_REFPOINT() As String
            Get
                Return ResourceManager.GetString("RESECTIO_REFPOINT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SCI_NOTE() As String
            Get
                Return ResourceManager.GetString("SCI_NOTE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SDR_CONVERT() As String
            Get
                Return ResourceManager.GetString("SDR_CONVERT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SDR_ERR_INVREC() As String
            Get
                Return ResourceManager.GetString("SDR_ERR_INVREC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Select1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Select1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SERIAL_EVEN() As String
            Get
                Return ResourceManager.GetString("SERIAL_EVEN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SERIAL_NONE() As String
            Get
                Return ResourceManager.GetString("SERIAL_NONE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SERIAL_ODD() As String
            Get
                Return ResourceManager.GetString("SERIAL_ODD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SERIAL_TIMEOUT() As String
            Get
                Return ResourceManager.GetString("SERIAL_TIMEOUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_centimetres() As String
            Get
                Return ResourceManager.GetString("square_centimetres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_feet() As String
            Get
                Return ResourceManager.GetString("square_feet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_inches() As String
            Get
                Return ResourceManager.GetString("square_inches", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_kilometres() As String
            Get
                Return ResourceManager.GetString("square_kilometres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_metres() As String
            Get
                Return ResourceManager.GetString("square_metres", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_miles() As String
            Get
                Return ResourceManager.GetString("square_miles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property square_yards() As String
            Get
                Return ResourceManager.GetString("square_yards", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_1ST() As String
            Get
                Return ResourceManager.GetString("STD_1ST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_2ND() As String
            Get
                Return ResourceManager.GetString("STD_2ND", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_ANGLE() As String
            Get
                Return ResourceManager.GetString("STD_ANGLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_AREA() As String
            Get
                Return ResourceManager.GetString("STD_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_BEARING() As String
            Get
                Return ResourceManager.GetString("STD_BEARING", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_CENTRE() As String
            Get
                Return ResourceManager.GetString("STD_CENTRE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_CIRCLE() As String
            Get
                Return ResourceManager.GetString("STD_CIRCLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_CLOTHOID() As String
            Get
                Return ResourceManager.GetString("STD_CLOTHOID", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_CURVE() As String
            Get
                Return ResourceManager.GetString("STD_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_DIRECTION() As String
            Get
                Return ResourceManager.GetString("STD_DIRECTION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_DISTANCE() As String
            Get
                Return ResourceManager.GetString("STD_DISTANCE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_FROM() As String
            Get
                Return ResourceManager.GetString("STD_FROM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_GRADS() As String
            Get
                Return ResourceManager.GetString("STD_GRADS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_NA() As String
            Get
                Return ResourceManager.GetString("STD_NA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_NOT_AVAILABLE() As String
            Get
                Return ResourceManager.GetString("STD_NOT_AVAILABLE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_NUMBER() As String
            Get
                Return ResourceManager.GetString("STD_NUMBER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_OFFSET() As String
            Get
                Return ResourceManager.GetString("STD_OFFSET", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_ORIGIN() As String
            Get
                Return ResourceManager.GetString("STD_ORIGIN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_RADIANS() As String
            Get
                Return ResourceManager.GetString("STD_RADIANS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_RADIUS() As String
            Get
                Return ResourceManager.GetString("STD_RADIUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_RADIUS2() As String
            Get
                Return ResourceManager.GetString("STD_RADIUS2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_SECONDS() As String
            Get
                Return ResourceManager.GetString("STD_SECONDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_STRAIGHT() As String
            Get
                Return ResourceManager.GetString("STD_STRAIGHT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_TO() As String
            Get
                Return ResourceManager.GetString("STD_TO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property STD_VOLUME() As String
            Get
                Return ResourceManager.GetString("STD_VOLUME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property stones() As String
            Get
                Return ResourceManager.GetString("stones", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property str_dummy() As String
            Get
                Return ResourceManager.GetString("str_dummy", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SWAP_TRI_1() As String
            Get
                Return ResourceManager.GetString("SWAP_TRI_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SWAP_TRI_2() As String
            Get
                Return ResourceManager.GetString("SWAP_TRI_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_AL() As String
            Get
                Return ResourceManager.GetString("TC_AL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_AR() As String
            Get
                Return ResourceManager.GetString("TC_AR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_CS() As String
            Get
                Return ResourceManager.GetString("TC_CS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_SC() As String
            Get
                Return ResourceManager.GetString("TC_SC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_SLI() As String
            Get
                Return ResourceManager.GetString("TC_SLI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_SLO() As String
            Get
                Return ResourceManager.GetString("TC_SLO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_ST() As String
            Get
                Return ResourceManager.GetString("TC_ST", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_TEXT_1() As String
            Get
                Return ResourceManager.GetString("TC_TEXT_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_TEXT_2() As String
            Get
                Return ResourceManager.GetString("TC_TEXT_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TC_TS() As String
            Get
                Return ResourceManager.GetString("TC_TS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property THOUSAND_SEPERATOR() As String
            Get
                Return ResourceManager.GetString("THOUSAND_SEPERATOR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_ADD_CURVE() As String
            Get
                Return ResourceManager.GetString("TI_ADD_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_AREABYCO() As String
            Get
                Return ResourceManager.GetString("TI_AREABYCO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_BFC() As String
            Get
                Return ResourceManager.GetString("TI_BFC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_CALCULAT() As String
            Get
                Return ResourceManager.GetString("TI_CALCULAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_CATENARY() As String
            Get
                Return ResourceManager.GetString("TI_CATENARY", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_CIRCLEFIT() As String
            Get
                Return ResourceManager.GetString("TI_CIRCLEFIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_COGO() As String
            Get
                Return ResourceManager.GetString("TI_COGO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_CUBIC() As String
            Get
                Return ResourceManager.GetString("TI_CUBIC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_CURVEFIT() As String
            Get
                Return ResourceManager.GetString("TI_CURVEFIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_CURVES() As String
            Get
                Return ResourceManager.GetString("TI_CURVES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_EC_ABOUT() As String
            Get
                Return ResourceManager.GetString("TI_EC_ABOUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_FORMAT() As String
            Get
                Return ResourceManager.GetString("TI_FORMAT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_INTERPOL() As String
            Get
                Return ResourceManager.GetString("TI_INTERPOL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_INTERSEC() As String
            Get
                Return ResourceManager.GetString("TI_INTERSEC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_INTSECFM() As String
            Get
                Return ResourceManager.GetString("TI_INTSECFM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_ISECGRAD() As String
            Get
                Return ResourceManager.GetString("TI_ISECGRAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_LEVBOOK() As String
            Get
                Return ResourceManager.GetString("TI_LEVBOOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_LEVELBOOK() As String
            Get
                Return ResourceManager.GetString("TI_LEVELBOOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_METR_IMP() As String
            Get
                Return ResourceManager.GetString("TI_METR_IMP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_OFFSET() As String
            Get
                Return ResourceManager.GetString("TI_OFFSET", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_PARACURV() As String
            Get
                Return ResourceManager.GetString("TI_PARACURV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_PRCFORM() As String
            Get
                Return ResourceManager.GetString("TI_PRCFORM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_RECT2POL() As String
            Get
                Return ResourceManager.GetString("TI_RECT2POL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_RESECTIO() As String
            Get
                Return ResourceManager.GetString("TI_RESECTIO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_ROT_RECT() As String
            Get
                Return ResourceManager.GetString("TI_ROT_RECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_ROT_SPEC() As String
            Get
                Return ResourceManager.GetString("TI_ROT_SPEC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_STAR() As String
            Get
                Return ResourceManager.GetString("TI_STAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TEA() As String
            Get
                Return ResourceManager.GetString("TI_TEA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TEADATAB() As String
            Get
                Return ResourceManager.GetString("TI_TEADATAB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRANCURV() As String
            Get
                Return ResourceManager.GetString("TI_TRANCURV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRANSFORM() As String
            Get
                Return ResourceManager.GetString("TI_TRANSFORM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRAPEZIA_AREA() As String
            Get
                Return ResourceManager.GetString("TI_TRAPEZIA_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRAPEZIA_VOLUME() As String
            Get
                Return ResourceManager.GetString("TI_TRAPEZIA_VOLUME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRAVERSE() As String
            Get
                Return ResourceManager.GetString("TI_TRAVERSE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRI_RA() As String
            Get
                Return ResourceManager.GetString("TI_TRI_RA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_TRI_SCAL() As String
            Get
                Return ResourceManager.GetString("TI_TRI_SCAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_VOLUME() As String
            Get
                Return ResourceManager.GetString("TI_VOLUME", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TI_WSG84() As String
            Get
                Return ResourceManager.GetString("TI_WSG84", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property tonnes() As String
            Get
                Return ResourceManager.GetString("tonnes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property tons() As String
            Get
                Return ResourceManager.GetString("tons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property torr() As String
            Get
                Return ResourceManager.GetString("torr", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_ARC_LENGTH() As String
            Get
                Return ResourceManager.GetString("TRANCURV_ARC_LENGTH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_ARC_RADIUS() As String
            Get
                Return ResourceManager.GetString("TRANCURV_ARC_RADIUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_CURVE() As String
            Get
                Return ResourceManager.GetString("TRANCURV_CURVE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_CURVE_INITIAL() As String
            Get
                Return ResourceManager.GetString("TRANCURV_CURVE_INITIAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_FIXED_PTS() As String
            Get
                Return ResourceManager.GetString("TRANCURV_FIXED_PTS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_LENGTH_IN() As String
            Get
                Return ResourceManager.GetString("TRANCURV_LENGTH_IN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_LENGTH_OUT() As String
            Get
                Return ResourceManager.GetString("TRANCURV_LENGTH_OUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_SPIRAL() As String
            Get
                Return ResourceManager.GetString("TRANCURV_SPIRAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_SPIRAL_INITIAL() As String
            Get
                Return ResourceManager.GetString("TRANCURV_SPIRAL_INITIAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_TANGENT() As String
            Get
                Return ResourceManager.GetString("TRANCURV_TANGENT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANCURV_TANGENT_INITIAL() As String
            Get
                Return ResourceManager.GetString("TRANCURV_TANGENT_INITIAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_AROUND() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_AROUND", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_NONE() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_NONE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_ORIGINAL() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_ORIGINAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_REFLECT() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_REFLECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_REFLECT_VERT() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_REFLECT_VERT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_ROTATE() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_ROTATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_SCALE() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_SCALE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_SHIFT() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_SHIFT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_TRANS() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_TRANS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRANSFOR_TRANSFORMATIONS() As String
            Get
                Return ResourceManager.GetString("TRANSFOR_TRANSFORMATIONS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRAPEZIA_AREA_EA() As String
            Get
                Return ResourceManager.GetString("TRAPEZIA_AREA_EA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRAPEZIA_AREA_SIMPSONS() As String
            Get
                Return ResourceManager.GetString("TRAPEZIA_AREA_SIMPSONS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRAPEZIA_VOLUME_EA() As String
            Get
                Return ResourceManager.GetString("TRAPEZIA_VOLUME_EA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRAPEZIA_VOLUME_SIMPSONS() As String
            Get
                Return ResourceManager.GetString("TRAPEZIA_VOLUME_SIMPSONS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_DEL() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_DEL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_P1() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_P1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_P2() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_P2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_P3() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_P3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_P4() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_P4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_P5() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_P5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_P6() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_P6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_SWAP() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_SWAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRI_EDIT_UN() As String
            Get
                Return ResourceManager.GetString("TRI_EDIT_UN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_BAD_ADJACENCY() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_BAD_ADJACENCY", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_DOING_BOUNDS() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_DOING_BOUNDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_DOING_BRK() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_DOING_BRK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_DOING_HULL() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_DOING_HULL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_DOING_TRI() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_DOING_TRI", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_OUTSIDE_HULL() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_OUTSIDE_HULL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRIANGUL_TRIANGLING() As String
            Get
                Return ResourceManager.GetString("TRIANGUL_TRIANGLING", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRV_ADJ() As String
            Get
                Return ResourceManager.GetString("TRV_ADJ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRV_BOWD() As String
            Get
                Return ResourceManager.GetString("TRV_BOWD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRV_EQU() As String
            Get
                Return ResourceManager.GetString("TRV_EQU", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRV_OBS() As String
            Get
                Return ResourceManager.GetString("TRV_OBS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRV_RED() As String
            Get
                Return ResourceManager.GetString("TRV_RED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TRV_RES() As String
            Get
                Return ResourceManager.GetString("TRV_RES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UK_gallons() As String
            Get
                Return ResourceManager.GetString("UK_gallons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UK_pints() As String
            Get
                Return ResourceManager.GetString("UK_pints", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property US_gallons() As String
            Get
                Return ResourceManager.GetString("US_gallons", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property US_gallons_dry() As String
            Get
                Return ResourceManager.GetString("US_gallons_dry", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property US_pints_dry() As String
            Get
                Return ResourceManager.GetString("US_pints_dry", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property US_pints_liquid() As String
            Get
                Return ResourceManager.GetString("US_pints_liquid", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_EMAIL() As String
            Get
                Return ResourceManager.GetString("VAL_EMAIL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_FAX() As String
            Get
                Return ResourceManager.GetString("VAL_FAX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_PHONE() As String
            Get
                Return ResourceManager.GetString("VAL_PHONE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_PURCHASE_INFO_1() As String
            Get
                Return ResourceManager.GetString("VAL_PURCHASE_INFO_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_PURCHASE_INFO_2() As String
            Get
                Return ResourceManager.GetString("VAL_PURCHASE_INFO_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_PURCHASE_INFO_3() As String
            Get
                Return ResourceManager.GetString("VAL_PURCHASE_INFO_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_SEE_INFO() As String
            Get
                Return ResourceManager.GetString("VAL_SEE_INFO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VAL_WEB() As String
            Get
                Return ResourceManager.GetString("VAL_WEB", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_ASCII() As String
            Get
                Return ResourceManager.GetString("VIEW_ASCII", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_BLOCKS() As String
            Get
                Return ResourceManager.GetString("VIEW_BLOCKS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_BYLAYER() As String
            Get
                Return ResourceManager.GetString("VIEW_BYLAYER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_BYLINE() As String
            Get
                Return ResourceManager.GetString("VIEW_BYLINE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_CLEAR_ALL() As String
            Get
                Return ResourceManager.GetString("VIEW_CLEAR_ALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_CLEAR_SELECT() As String
            Get
                Return ResourceManager.GetString("VIEW_CLEAR_SELECT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_COL_DXF() As String
            Get
                Return ResourceManager.GetString("VIEW_COL_DXF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_COL_MX() As String
            Get
                Return ResourceManager.GetString("VIEW_COL_MX", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_COORDS() As String
            Get
                Return ResourceManager.GetString("VIEW_COORDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_COPY_ALL() As String
            Get
                Return ResourceManager.GetString("VIEW_COPY_ALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_G_LINES() As String
            Get
                Return ResourceManager.GetString("VIEW_G_LINES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_LINES() As String
            Get
                Return ResourceManager.GetString("VIEW_LINES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_M_LINES() As String
            Get
                Return ResourceManager.GetString("VIEW_M_LINES", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_MANUAL() As String
            Get
                Return ResourceManager.GetString("VIEW_MANUAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_POINTS() As String
            Get
                Return ResourceManager.GetString("VIEW_POINTS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_SEL_ALL() As String
            Get
                Return ResourceManager.GetString("VIEW_SEL_ALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_SELECTED() As String
            Get
                Return ResourceManager.GetString("VIEW_SELECTED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VIEW_TEXT() As String
            Get
                Return ResourceManager.GetString("VIEW_TEXT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOL_EDIT() As String
            Get
                Return ResourceManager.GetString("VOL_EDIT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOL_EDIT_S1() As String
            Get
                Return ResourceManager.GetString("VOL_EDIT_S1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOL_EDIT_S2() As String
            Get
                Return ResourceManager.GetString("VOL_EDIT_S2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOL_RENDER() As String
            Get
                Return ResourceManager.GetString("VOL_RENDER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOL_RENDER_MODE() As String
            Get
                Return ResourceManager.GetString("VOL_RENDER_MODE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOL_ROTATE() As String
            Get
                Return ResourceManager.GetString("VOL_ROTATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property vOLUME_CE() As String
            Get
                Return ResourceManager.GetString("vOLUME_CE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_CN() As String
            Get
                Return ResourceManager.GetString("VOLUME_CN", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_CP() As String
            Get
                Return ResourceManager.GetString("VOLUME_CP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_CPA() As String
            Get
                Return ResourceManager.GetString("VOLUME_CPA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_CS() As String
            Get
                Return ResourceManager.GetString("VOLUME_CS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_CSA() As String
            Get
                Return ResourceManager.GetString("VOLUME_CSA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_CUT() As String
            Get
                Return ResourceManager.GetString("VOLUME_CUT", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_FILL() As String
            Get
                Return ResourceManager.GetString("VOLUME_FILL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_FP() As String
            Get
                Return ResourceManager.GetString("VOLUME_FP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_FPA() As String
            Get
                Return ResourceManager.GetString("VOLUME_FPA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_FS() As String
            Get
                Return ResourceManager.GetString("VOLUME_FS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_FSA() As String
            Get
                Return ResourceManager.GetString("VOLUME_FSA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_INSUFF_COORDS() As String
            Get
                Return ResourceManager.GetString("VOLUME_INSUFF_COORDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_INSUFF_COORDS_1() As String
            Get
                Return ResourceManager.GetString("VOLUME_INSUFF_COORDS_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_INSUFF_COORDS_2() As String
            Get
                Return ResourceManager.GetString("VOLUME_INSUFF_COORDS_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_NO_CAN_DO() As String
            Get
                Return ResourceManager.GetString("VOLUME_NO_CAN_DO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_PLAN_AREA() As String
            Get
                Return ResourceManager.GetString("VOLUME_PLAN_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_RETRIANGULATE() As String
            Get
                Return ResourceManager.GetString("VOLUME_RETRIANGULATE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_SURF_AREA() As String
            Get
                Return ResourceManager.GetString("VOLUME_SURF_AREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_SURFACE() As String
            Get
                Return ResourceManager.GetString("VOLUME_SURFACE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property VOLUME_TRIANGLES_CHANGED() As String
            Get
                Return ResourceManager.GetString("VOLUME_TRIANGLES_CHANGED", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property watts() As String
            Get
                Return ResourceManager.GetString("watts", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P0_1() As String
            Get
                Return ResourceManager.GetString("WIZ_P0_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P0_2() As String
            Get
                Return ResourceManager.GetString("WIZ_P0_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P0_3() As String
            Get
                Return ResourceManager.GetString("WIZ_P0_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_0() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_01() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_1() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_2() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_2A() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_2A", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_3() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_4() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_6() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_7() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_G1() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_G1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_R1() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_R1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P1_R2() As String
            Get
                Return ResourceManager.GetString("WIZ_P1_R2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P2_0() As String
            Get
                Return ResourceManager.GetString("WIZ_P2_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P2_01() As String
            Get
                Return ResourceManager.GetString("WIZ_P2_01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P2_L1() As String
            Get
                Return ResourceManager.GetString("WIZ_P2_L1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P2_L2() As String
            Get
                Return ResourceManager.GetString("WIZ_P2_L2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P2_R1() As String
            Get
                Return ResourceManager.GetString("WIZ_P2_R1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P2_R2() As String
            Get
                Return ResourceManager.GetString("WIZ_P2_R2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_0() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_01() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_1() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_2() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_3() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_4() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_5() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_6() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3A_7() As String
            Get
                Return ResourceManager.GetString("WIZ_P3A_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_0() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_01() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_1() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_2() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_3() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_4() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P3B_5() As String
            Get
                Return ResourceManager.GetString("WIZ_P3B_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P4_0() As String
            Get
                Return ResourceManager.GetString("WIZ_P4_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WIZ_P4_01() As String
            Get
                Return ResourceManager.GetString("WIZ_P4_01", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WSG_ERR_DPATH() As String
            Get
                Return ResourceManager.GetString("WSG_ERR_DPATH", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WSG_ERR_IAREA() As String
            Get
                Return ResourceManager.GetString("WSG_ERR_IAREA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property WSG_ERR_RVAL() As String
            Get
                Return ResourceManager.GetString("WSG_ERR_RVAL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property yards() As String
            Get
                Return ResourceManager.GetString("yards", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property zEC_MI_Units() As String
            Get
                Return ResourceManager.GetString("zEC_MI_Units", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property zoomextents() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zoomextents", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property zoomin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zoomin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property zoomRealtime() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zoomRealtime", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
