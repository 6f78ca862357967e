Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class s_factor_cn

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KaRes.s_factor_cn", GetType(s_factor_cn).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property AC() As String
            Get
                Return ResourceManager.GetString("AC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property all() As String
            Get
                Return ResourceManager.GetString("all", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property all_1() As String
            Get
                Return ResourceManager.GetString("all_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property appeartimes() As String
            Get
                Return ResourceManager.GetString("appeartimes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property avg() As String
            Get
                Return ResourceManager.GetString("avg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property compare() As String
            Get
                Return ResourceManager.GetString("compare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Consecutive() As String
            Get
                Return ResourceManager.GetString("Consecutive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DefNumProp() As String
            Get
                Return ResourceManager.GetString("DefNumProp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DigitSum() As String
            Get
                Return ResourceManager.GetString("DigitSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property disceret() As String
            Get
                Return ResourceManager.GetString("disceret", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property disceret_abbr() As String
            Get
                Return ResourceManager.GetString("disceret_abbr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property div() As String
            Get
                Return ResourceManager.GetString("div", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property drawing() As String
            Get
                Return ResourceManager.GetString("drawing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property drawings() As String
            Get
                Return ResourceManager.GetString("drawings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Even_Amount() As String
            Get
                Return ResourceManager.GetString("Even_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Even_Consecutive() As String
            Get
                Return ResourceManager.GetString("Even_Consecutive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EvenSum() As String
            Get
                Return ResourceManager.GetString("EvenSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_hit() As String
            Get
                Return ResourceManager.GetString("f_hit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_repeat() As String
            Get
                Return ResourceManager.GetString("f_repeat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_side() As String
            Get
                Return ResourceManager.GetString("f_side", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_std_con() As String
            Get
                Return ResourceManager.GetString("f_std_con", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_std_even() As String
            Get
                Return ResourceManager.GetString("f_std_even", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_std_odd() As String
            Get
                Return ResourceManager.GetString("f_std_odd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f_std_view() As String
            Get
                Return ResourceManager.GetString("f_std_view", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2Formula() As String
            Get
                Return ResourceManager.GetString("F2Formula", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property f2hc() As String
            Get
                Return ResourceManager.GetString("f2hc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property F2Hist() As String
            Get
                Return ResourceManager.GetString("F2Hist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeatureInterval() As String
            Get
                Return ResourceManager.GetString("FeatureInterval", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeatureLastDigit() As String
            Get
                Return ResourceManager.GetString("FeatureLastDigit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FeatureNumber() As String
            Get
                Return ResourceManager.GetString("FeatureNumber", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FreeSum() As String
            Get
                Return ResourceManager.GetString("FreeSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property He_Amount() As String
            Get
                Return ResourceManager.GetString("He_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_Div3() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_Div3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_Div4() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_Div4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_Div5() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_Div5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_Div6() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_Div6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_Div7() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_Div7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_LastDigit() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_LastDigit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_OE() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_OE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_PN() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_PN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_Value() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hist_Sub_ValueLocated() As String
            Get
                Return ResourceManager.GetString("Hist_Sub_ValueLocated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HistFactor() As String
            Get
                Return ResourceManager.GetString("HistFactor", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hit() As String
            Get
                Return ResourceManager.GetString("Hit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HitInterval() As String
            Get
                Return ResourceManager.GetString("HitInterval", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HitLocated() As String
            Get
                Return ResourceManager.GetString("HitLocated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HitLocatedSuper() As String
            Get
                Return ResourceManager.GetString("HitLocatedSuper", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property increase() As String
            Get
                Return ResourceManager.GetString("increase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Interval() As String
            Get
                Return ResourceManager.GetString("Interval", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IntervalAmount() As String
            Get
                Return ResourceManager.GetString("IntervalAmount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IntervalFeature() As String
            Get
                Return ResourceManager.GetString("IntervalFeature", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IntervalMax() As String
            Get
                Return ResourceManager.GetString("IntervalMax", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IntervalMin() As String
            Get
                Return ResourceManager.GetString("IntervalMin", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IntervalSum() As String
            Get
                Return ResourceManager.GetString("IntervalSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Large_Amount() As String
            Get
                Return ResourceManager.GetString("Large_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Large_LastDigit_Amount() As String
            Get
                Return ResourceManager.GetString("Large_LastDigit_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LargeSum() As String
            Get
                Return ResourceManager.GetString("LargeSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LastDigit_Amount() As String
            Get
                Return ResourceManager.GetString("LastDigit_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LastDigitSum() As String
            Get
                Return ResourceManager.GetString("LastDigitSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LDProp() As String
            Get
                Return ResourceManager.GetString("LDProp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LDProp2() As String
            Get
                Return ResourceManager.GetString("LDProp2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property least() As String
            Get
                Return ResourceManager.GetString("least", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property least_1() As String
            Get
                Return ResourceManager.GetString("least_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lf_div() As String
            Get
                Return ResourceManager.GetString("lf_div", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lf_even() As String
            Get
                Return ResourceManager.GetString("lf_even", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lf_normal() As String
            Get
                Return ResourceManager.GetString("lf_normal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lf_odd() As String
            Get
                Return ResourceManager.GetString("lf_odd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lf_prime() As String
            Get
                Return ResourceManager.GetString("lf_prime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lf_remain() As String
            Get
                Return ResourceManager.GetString("lf_remain", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocateOE() As String
            Get
                Return ResourceManager.GetString("LocateOE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocatePN() As String
            Get
                Return ResourceManager.GetString("LocatePN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocateValueType() As String
            Get
                Return ResourceManager.GetString("LocateValueType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property location() As String
            Get
                Return ResourceManager.GetString("location", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property max() As String
            Get
                Return ResourceManager.GetString("max", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property max_1() As String
            Get
                Return ResourceManager.GetString("max_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property min() As String
            Get
                Return ResourceManager.GetString("min", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property min_1() As String
            Get
                Return ResourceManager.GetString("min_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Missing() As String
            Get
                Return ResourceManager.GetString("Missing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MissingInterval() As String
            Get
                Return ResourceManager.GetString("MissingInterval", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MissingLocated() As String
            Get
                Return ResourceManager.GetString("MissingLocated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MissingLocatedSuper() As String
            Get
                Return ResourceManager.GetString("MissingLocatedSuper", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property most() As String
            Get
                Return ResourceManager.GetString("most", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property most_1() As String
            Get
                Return ResourceManager.GetString("most_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NormalSum() As String
            Get
                Return ResourceManager.GetString("NormalSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property numcalculate() As String
            Get
                Return ResourceManager.GetString("numcalculate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumProp() As String
            Get
                Return ResourceManager.GetString("NumProp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumProp2() As String
            Get
                Return ResourceManager.GetString("NumProp2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumSum() As String
            Get
                Return ResourceManager.GetString("NumSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property numsum_inter() As String
            Get
                Return ResourceManager.GetString("numsum_inter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Odd_Amount() As String
            Get
                Return ResourceManager.GetString("Odd_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Odd_Consecutive() As String
            Get
                Return ResourceManager.GetString("Odd_Consecutive", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OddSum() As String
            Get
                Return ResourceManager.GetString("OddSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property oktimes() As String
            Get
                Return ResourceManager.GetString("oktimes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property pastdrawings() As String
            Get
                Return ResourceManager.GetString("pastdrawings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Prime_Amount() As String
            Get
                Return ResourceManager.GetString("Prime_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PrimeSum() As String
            Get
                Return ResourceManager.GetString("PrimeSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Recent() As String
            Get
                Return ResourceManager.GetString("Recent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Small_Amount() As String
            Get
                Return ResourceManager.GetString("Small_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Small_LastDigit_Amount() As String
            Get
                Return ResourceManager.GetString("Small_LastDigit_Amount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SmallSum() As String
            Get
                Return ResourceManager.GetString("SmallSum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_applyformula() As String
            Get
                Return ResourceManager.GetString("string_factor_applyformula", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_drawing() As String
            Get
                Return ResourceManager.GetString("string_factor_drawing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_histcompare() As String
            Get
                Return ResourceManager.GetString("string_factor_histcompare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_histtype() As String
            Get
                Return ResourceManager.GetString("string_factor_histtype", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_interval() As String
            Get
                Return ResourceManager.GetString("string_factor_interval", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_lastdigits() As String
            Get
                Return ResourceManager.GetString("string_factor_lastdigits", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_location() As String
            Get
                Return ResourceManager.GetString("string_factor_location", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_numberamount() As String
            Get
                Return ResourceManager.GetString("string_factor_numberamount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_numbers() As String
            Get
                Return ResourceManager.GetString("string_factor_numbers", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_to() As String
            Get
                Return ResourceManager.GetString("string_factor_to", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property string_factor_values() As String
            Get
                Return ResourceManager.GetString("string_factor_values", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tcompare() As String
            Get
                Return ResourceManager.GetString("tcompare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timeslessthan() As String
            Get
                Return ResourceManager.GetString("timeslessthan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timeslessthan_1() As String
            Get
                Return ResourceManager.GetString("timeslessthan_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timesmorethan() As String
            Get
                Return ResourceManager.GetString("timesmorethan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timesmorethan_1() As String
            Get
                Return ResourceManager.GetString("timesmorethan_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property toto() As String
            Get
                Return ResourceManager.GetString("toto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property validindb_defnum() As String
            Get
                Return ResourceManager.GetString("validindb_defnum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property validindb_formula() As String
            Get
                Return ResourceManager.GetString("validindb_formula", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Values() As String
            Get
                Return ResourceManager.GetString("Values", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ValuesCon() As String
            Get
                Return ResourceManager.GetString("ValuesCon", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
