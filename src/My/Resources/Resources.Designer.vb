Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ixralin.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property _10() As String
            Get
                Return ResourceManager.GetString("_10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _11() As String
            Get
                Return ResourceManager.GetString("_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _12() As String
            Get
                Return ResourceManager.GetString("_12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1alphabet_soup_A_M_() As String
            Get
                Return ResourceManager.GetString("_1alphabet_soup_A_M_", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1keyboard_quaderents() As String
            Get
                Return ResourceManager.GetString("_1keyboard_quaderents", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1The_Californians_Tale() As String
            Get
                Return ResourceManager.GetString("_1The_Californians_Tale", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1the_home_row_keys() As String
            Get
                Return ResourceManager.GetString("_1the_home_row_keys", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2alphabet_soup_N_Z_() As String
            Get
                Return ResourceManager.GetString("_2alphabet_soup_N_Z_", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2skil_builder() As String
            Get
                Return ResourceManager.GetString("_2skil_builder", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2The_Childs_Story() As String
            Get
                Return ResourceManager.GetString("_2The_Childs_Story", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2the_top_row_keys() As String
            Get
                Return ResourceManager.GetString("_2the_top_row_keys", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3Babes_in_the_Jungle() As String
            Get
                Return ResourceManager.GetString("_3Babes_in_the_Jungle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3learn_to_burst_a_capital_letter() As String
            Get
                Return ResourceManager.GetString("_3learn_to_burst_a_capital_letter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3symbol_and_advance_punctuation() As String
            Get
                Return ResourceManager.GetString("_3symbol_and_advance_punctuation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3the_bottom_row_key() As String
            Get
                Return ResourceManager.GetString("_3the_bottom_row_key", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4accuracy_drills() As String
            Get
                Return ResourceManager.GetString("_4accuracy_drills", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4home_row_and_beyond() As String
            Get
                Return ResourceManager.GetString("_4home_row_and_beyond", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4learn_to_burst_capital_word() As String
            Get
                Return ResourceManager.GetString("_4learn_to_burst_capital_word", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4The_Devil_in_the_Belfry() As String
            Get
                Return ResourceManager.GetString("_4The_Devil_in_the_Belfry", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5advance_wrap_up() As String
            Get
                Return ResourceManager.GetString("_5advance_wrap_up", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5basic_punctuation() As String
            Get
                Return ResourceManager.GetString("_5basic_punctuation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5Romeo___Juliet_Act_1__Scene_1() As String
            Get
                Return ResourceManager.GetString("_5Romeo___Juliet_Act_1__Scene_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5venturing_out() As String
            Get
                Return ResourceManager.GetString("_5venturing_out", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6() As String
            Get
                Return ResourceManager.GetString("_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6easy_home__row_words() As String
            Get
                Return ResourceManager.GetString("_6easy_home__row_words", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6most_common_english_word() As String
            Get
                Return ResourceManager.GetString("_6most_common_english_word", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7() As String
            Get
                Return ResourceManager.GetString("_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7easy_top_row_words() As String
            Get
                Return ResourceManager.GetString("_7easy_top_row_words", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7numbers_letters_numbers() As String
            Get
                Return ResourceManager.GetString("_7numbers_letters_numbers", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8() As String
            Get
                Return ResourceManager.GetString("_8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _887241_simple_blue_wallpaper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_887241_simple_blue_wallpaper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _8easy_bottom_row_words() As String
            Get
                Return ResourceManager.GetString("_8easy_bottom_row_words", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8speed_drills() As String
            Get
                Return ResourceManager.GetString("_8speed_drills", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9() As String
            Get
                Return ResourceManager.GetString("_9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9begineer_wrap_up() As String
            Get
                Return ResourceManager.GetString("_9begineer_wrap_up", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9intermediate_wrap_up() As String
            Get
                Return ResourceManager.GetString("_9intermediate_wrap_up", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property alt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property alt1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alt1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property alt3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alt3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property alt4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alt4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property bich_ki_line_k_11() As String
            Get
                Return ResourceManager.GetString("bich_ki_line_k_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bich_ki_line_k_8_aksher() As String
            Get
                Return ResourceManager.GetString("bich_ki_line_k_8_aksher", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bshift() As String
            Get
                Return ResourceManager.GetString("bshift", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property caret() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("caret", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ch1() As String
            Get
                Return ResourceManager.GetString("ch1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch10() As String
            Get
                Return ResourceManager.GetString("ch10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch11() As String
            Get
                Return ResourceManager.GetString("ch11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch12() As String
            Get
                Return ResourceManager.GetString("ch12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch13() As String
            Get
                Return ResourceManager.GetString("ch13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch14() As String
            Get
                Return ResourceManager.GetString("ch14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch15() As String
            Get
                Return ResourceManager.GetString("ch15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch16() As String
            Get
                Return ResourceManager.GetString("ch16", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch17() As String
            Get
                Return ResourceManager.GetString("ch17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch18() As String
            Get
                Return ResourceManager.GetString("ch18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch19() As String
            Get
                Return ResourceManager.GetString("ch19", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch2() As String
            Get
                Return ResourceManager.GetString("ch2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch20() As String
            Get
                Return ResourceManager.GetString("ch20", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch21() As String
            Get
                Return ResourceManager.GetString("ch21", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch22() As String
            Get
                Return ResourceManager.GetString("ch22", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch23() As String
            Get
                Return ResourceManager.GetString("ch23", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch24() As String
            Get
                Return ResourceManager.GetString("ch24", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch3() As String
            Get
                Return ResourceManager.GetString("ch3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch4() As String
            Get
                Return ResourceManager.GetString("ch4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch5() As String
            Get
                Return ResourceManager.GetString("ch5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch6() As String
            Get
                Return ResourceManager.GetString("ch6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch7() As String
            Get
                Return ResourceManager.GetString("ch7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch8() As String
            Get
                Return ResourceManager.GetString("ch8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ch9() As String
            Get
                Return ResourceManager.GetString("ch9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cross", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cs1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cs1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cs2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cs2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fingerposition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fingerposition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fingerposition2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fingerposition2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property h12() As String
            Get
                Return ResourceManager.GetString("h12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi1() As String
            Get
                Return ResourceManager.GetString("hi1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi10() As String
            Get
                Return ResourceManager.GetString("hi10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi11() As String
            Get
                Return ResourceManager.GetString("hi11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi2() As String
            Get
                Return ResourceManager.GetString("hi2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi3() As String
            Get
                Return ResourceManager.GetString("hi3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi4() As String
            Get
                Return ResourceManager.GetString("hi4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi5() As String
            Get
                Return ResourceManager.GetString("hi5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi6() As String
            Get
                Return ResourceManager.GetString("hi6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi7() As String
            Get
                Return ResourceManager.GetString("hi7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi8() As String
            Get
                Return ResourceManager.GetString("hi8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hi9() As String
            Get
                Return ResourceManager.GetString("hi9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property hindi() As String
            Get
                Return ResourceManager.GetString("hindi", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property left1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nextfinger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nextfinger", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nextfinger2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nextfinger2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property niche_ki_line_k_11() As String
            Get
                Return ResourceManager.GetString("niche_ki_line_k_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property niche_ki_line_k_8_aksher() As String
            Get
                Return ResourceManager.GetString("niche_ki_line_k_8_aksher", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nshift() As String
            Get
                Return ResourceManager.GetString("nshift", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property purple_background_hd_15__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("purple_background_hd_15__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property purple_background_hd_15__2_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("purple_background_hd_15__2_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property s1() As String
            Get
                Return ResourceManager.GetString("s1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s10() As String
            Get
                Return ResourceManager.GetString("s10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s2() As String
            Get
                Return ResourceManager.GetString("s2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s3() As String
            Get
                Return ResourceManager.GetString("s3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s4() As String
            Get
                Return ResourceManager.GetString("s4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s5() As String
            Get
                Return ResourceManager.GetString("s5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s6() As String
            Get
                Return ResourceManager.GetString("s6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s7() As String
            Get
                Return ResourceManager.GetString("s7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s8() As String
            Get
                Return ResourceManager.GetString("s8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s9() As String
            Get
                Return ResourceManager.GetString("s9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property tr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property trns() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trns", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property uper_ki_line_11() As String
            Get
                Return ResourceManager.GetString("uper_ki_line_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property uper_ki_line_k_8_aksher() As String
            Get
                Return ResourceManager.GetString("uper_ki_line_k_8_aksher", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ushift() As String
            Get
                Return ResourceManager.GetString("ushift", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property v1() As String
            Get
                Return ResourceManager.GetString("v1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property v2() As String
            Get
                Return ResourceManager.GetString("v2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property v3() As String
            Get
                Return ResourceManager.GetString("v3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property v4() As String
            Get
                Return ResourceManager.GetString("v4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property v5() As String
            Get
                Return ResourceManager.GetString("v5", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
