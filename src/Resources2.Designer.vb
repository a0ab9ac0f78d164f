Option Strict On
Option Explicit On

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module Resources2
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FlatUI.Resources", GetType(Resources2).Assembly)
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
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ImageResource1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ImageResource2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("10", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ImageResource3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("107", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ImageResource4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ra_DWcZTCsepJ6W_FFAnX7t5evXurDH1LV6kRN34gwm3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource1() As String
        Get
            Return ResourceManager.GetString("-LGwPpTcsDzPRBZzhlf_9CuUUJHaZsZy8giu3jYEyQccL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource2() As String
        Get
            Return ResourceManager.GetString("-Message_did", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource3() As String
        Get
            Return ResourceManager.GetString("-NEWlfrTqto_VvMdH3N7YS1WnGieRO7bVtp92PZnWGQby", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource4() As String
        Get
            Return ResourceManager.GetString("-Message_die", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource5() As String
        Get
            Return ResourceManager.GetString("-Message_dif", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource6() As String
        Get
            Return ResourceManager.GetString("-Message_dig", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource7() As String
        Get
            Return ResourceManager.GetString("-Message_dih", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource8() As String
        Get
            Return ResourceManager.GetString("-NhFjZRSWB6UrimdY6gEpHnJUrK4clPNIKoM1h6_ysbpa", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource9() As String
        Get
            Return ResourceManager.GetString("-Message_dii", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource10() As String
        Get
            Return ResourceManager.GetString("-Message_dij", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource11() As String
        Get
            Return ResourceManager.GetString("-Message_dik", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource12() As String
        Get
            Return ResourceManager.GetString("-Zoe_W3S1ji4A0hBUXbPHA_f74wtRbfBHZkepPgFIjyKF", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource13() As String
        Get
            Return ResourceManager.GetString("Message_dil", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource14() As String
        Get
            Return ResourceManager.GetString("bVkVIXo0EXAX6LSHs_8_9LQWblE5axYhbVp5hgreRSSi", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource15() As String
        Get
            Return ResourceManager.GetString("Message_dim", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource16() As String
        Get
            Return ResourceManager.GetString("Message_din", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource17() As String
        Get
            Return ResourceManager.GetString("Message_dio", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource18() As String
        Get
            Return ResourceManager.GetString("Message_dip", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource19() As String
        Get
            Return ResourceManager.GetString("Message_diq", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource20() As String
        Get
            Return ResourceManager.GetString("AVyKyuf6WT7b3phRp_rlmsTCOiM4a1Er2IZeeSfLbgD8", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource21() As String
        Get
            Return ResourceManager.GetString("_r1MMMZA71MmWfpAEQPl2TgKYDwWI0w5lgcZ7ecMQ3CJ", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource22() As String
        Get
            Return ResourceManager.GetString("DF_RP0blEY9WZ4yjtJFhKdWEqvDlCSNC6_oK9mo8aS0o", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource23() As String
        Get
            Return ResourceManager.GetString("_BSwKhEG2OANLzHa9qhR78PRpWzyqzMT4I3wGP7qdyW6", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource24() As String
        Get
            Return ResourceManager.GetString("E2WeylCrqqHkU3yunexTgM5gHeil255G2PgLER0XKO5d", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource25() As String
        Get
            Return ResourceManager.GetString("Message_dir", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource26() As String
        Get
            Return ResourceManager.GetString("Message_dis", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource27() As String
        Get
            Return ResourceManager.GetString("LGwPpTcsDzPRBZzhlf_9CuWiS8NKTUDgXFdeIf3Iha1E", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource28() As String
        Get
            Return ResourceManager.GetString("KxO9CPn2OM2E24oHgm_V5nEaQZsZAAWKIApsAMT7iqUh", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource29() As String
        Get
            Return ResourceManager.GetString("Message_dit", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource30() As String
        Get
            Return ResourceManager.GetString("Message_diu", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource31() As String
        Get
            Return ResourceManager.GetString("Message_div", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource32() As String
        Get
            Return ResourceManager.GetString("urJTMQFso6wa7ZAvewBq39LKJdv8KFop4eO98mVCY4kW", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource33() As String
        Get
            Return ResourceManager.GetString("Message_diw", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource34() As String
        Get
            Return ResourceManager.GetString("y9WtgD9zlcQbaQEgauT99ax7sT2gJLDvDxDc0sBrwbrT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource35() As String
        Get
            Return ResourceManager.GetString("zXIqeyt2F_kKT8CV9lL6jZvMIw_73viya0aYilZAxvNy", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource36() As String
        Get
            Return ResourceManager.GetString("Message_dix", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource37() As String
        Get
            Return ResourceManager.GetString("Message_diy", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource38() As String
        Get
            Return ResourceManager.GetString("yPldKhPuXt7beMuMJVdKV3PYaIQ1HiZ0PEcIm0oRPQEg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource39() As String
        Get
            Return ResourceManager.GetString("Message_diz", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource40() As String
        Get
            Return ResourceManager.GetString("Message_dja", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource41() As String
        Get
            Return ResourceManager.GetString("Message_djb", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource42() As String
        Get
            Return ResourceManager.GetString("Message_djc", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource43() As String
        Get
            Return ResourceManager.GetString("Message_djd", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource44() As String
        Get
            Return ResourceManager.GetString("Message_dje", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource45() As String
        Get
            Return ResourceManager.GetString("Message_djf", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource46() As String
        Get
            Return ResourceManager.GetString("d_mUUXyDVqOe96KFYjmJY1H8lKm3VF7koyQ4uvvBzFcC", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource47() As String
        Get
            Return ResourceManager.GetString("Message_djg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource48() As String
        Get
            Return ResourceManager.GetString("f1WBhGOaGVIyf7DM8wZepgLb9ORnJEuYniNUsQ_nZIH4", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource49() As String
        Get
            Return ResourceManager.GetString("Message_djh", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource50() As String
        Get
            Return ResourceManager.GetString("hi_Sdtwfh6AUEaW7JTwg433oNcKyP7Bb1uxGbSmPg8PC", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource51() As String
        Get
            Return ResourceManager.GetString("Message_dji", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource52() As String
        Get
            Return ResourceManager.GetString("Message_djj", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource53() As String
        Get
            Return ResourceManager.GetString("gXcPO8dL2NVUsbtEYE_0gEVChCubPrj5j5JuAVCw3eKr", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource54() As String
        Get
            Return ResourceManager.GetString("Message_djk", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource55() As String
        Get
            Return ResourceManager.GetString("pvMLqpPHSJ8k6qt0vSTAbxDoxvgKobs_oSTBWDFKlH5x", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource56() As String
        Get
            Return ResourceManager.GetString("Message_djl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource57() As String
        Get
            Return ResourceManager.GetString("sdnI4vPI0dP6uC4pUFSkYUtGKGpTrbnEwNaSKviuDhMa", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource58() As String
        Get
            Return ResourceManager.GetString("Message_djm", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource59() As String
        Get
            Return ResourceManager.GetString("Message_djn", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource60() As String
        Get
            Return ResourceManager.GetString("Message_djo", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource61() As String
        Get
            Return ResourceManager.GetString("REBr0vMhbu3WLsH_vqys84G0oIKLCIXgalGr8_0BujgQ", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource62() As String
        Get
            Return ResourceManager.GetString("QJFr4jynGyjbJciC5UITnZ5QwEUVBflOmLBE3tmVLnnD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource63() As String
        Get
            Return ResourceManager.GetString("Message_djp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource64() As String
        Get
            Return ResourceManager.GetString("UTaXT1Ie13Bjg_emkYSHHWyqFgVGl1KCf8CwWc0waTgL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource65() As String
        Get
            Return ResourceManager.GetString("U_7JoJrVf6zhGXZqC4tSYwiBzSHu1X1rgE8A4MEFs8tw", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource66() As String
        Get
            Return ResourceManager.GetString("UCNrg9uGYA0TuY2UFaQ1kZy4nNlSuA1tx2YDO0Jd1DIR", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource67() As String
        Get
            Return ResourceManager.GetString("Message_djq", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource68() As String
        Get
            Return ResourceManager.GetString("TtN4PgBwTZFoBPtjYcQNZdrR29RoWwZXDGvuYwUWOJsX", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource69() As String
        Get
            Return ResourceManager.GetString("Message_djr", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource70() As String
        Get
            Return ResourceManager.GetString("Message_djs", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource71() As String
        Get
            Return ResourceManager.GetString("ehaCcrcG5iSNSi5W2m3xJ8vrfwK2hS6g0sGixvyhI4Ff", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource72() As String
        Get
            Return ResourceManager.GetString("Message_djt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource73() As String
        Get
            Return ResourceManager.GetString("fXocQ3WD8To_jvYP30UOrpN7gP4qhQhNCEL9rQHkSMKr", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource74() As String
        Get
            Return ResourceManager.GetString("Message_dju", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource75() As String
        Get
            Return ResourceManager.GetString("bOZkuGonjuDXO7Nzf7ptYUXYiye3SyPdlt1izhQdWXfJozXOwp4R2g3H31qtqis1BA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource76() As String
        Get
            Return ResourceManager.GetString("Message_djv", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource77() As String
        Get
            Return ResourceManager.GetString("Message_djw", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource78() As String
        Get
            Return ResourceManager.GetString("BLV4iYl_63_3ZlFLVkyFVf11rn28W4arJilqM2TAcSFp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource79() As String
        Get
            Return ResourceManager.GetString("CSWD90YozpPhIpMjoNhrn3S14jmsct3sJElu9aXZOTmU", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource80() As String
        Get
            Return ResourceManager.GetString("Message_djx", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource81() As String
        Get
            Return ResourceManager.GetString("CMzqzl7mBe8B_7BYefAxdIEHMpTpDCyhsnixDSc03Zty", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource82() As String
        Get
            Return ResourceManager.GetString("Fo3IiVkxB0Fiuq7T2FtVxe2MlZqWzgYBfEmNHJGcUnQS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource83() As String
        Get
            Return ResourceManager.GetString("BuVRDvzPZEGw3ckrKJKdEB_5CK9NJv3MIXGfnFvzkfdK", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource84() As String
        Get
            Return ResourceManager.GetString("Message_djy", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource85() As String
        Get
            Return ResourceManager.GetString("KxO9CPn2OM2E24oHgm_V5nG7x9BnYCrWXvRdznDsyBsc", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource86() As String
        Get
            Return ResourceManager.GetString("Message_djz", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource87() As String
        Get
            Return ResourceManager.GetString("NhFjZRSWB6UrimdY6gEpHnKVZAYmTTkHQmDn3BFZQrzF", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource88() As String
        Get
            Return ResourceManager.GetString("Message_dka", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource89() As String
        Get
            Return ResourceManager.GetString("Message_dkb", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource90() As String
        Get
            Return ResourceManager.GetString("FJcvfGDIWF6rMeTOnj27RRggrzmKeWwuK0XNw8lylzq5", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource91() As String
        Get
            Return ResourceManager.GetString("ODkGMAg4wXiwfnwJ2M63BadB35kvErAmxmVoD5ivIIVx", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource92() As String
        Get
            Return ResourceManager.GetString("NEWlfrTqto_VvMdH3N7YS1VvBdQZAbkmuP_yuqTMTdYk", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource93() As String
        Get
            Return ResourceManager.GetString("QJFr4jynGyjbJciC5UITnZ4Kmt7I6V8yKvOzJc20fuDR", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource94() As String
        Get
            Return ResourceManager.GetString("Message_dkc", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource95() As String
        Get
            Return ResourceManager.GetString("Message_dkd", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource96() As String
        Get
            Return ResourceManager.GetString("Message_dke", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource97() As String
        Get
            Return ResourceManager.GetString("Um8nFj9uEGS61CMCbowTFprJUtH40TBam5WwhvufaYyp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource98() As String
        Get
            Return ResourceManager.GetString("QjZgebIa6mi03r_2mn6pKYwiz7U1GN1q7e1FLwjnGfoa", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource99() As String
        Get
            Return ResourceManager.GetString("Message_dkf", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource100() As String
        Get
            Return ResourceManager.GetString("Message_dkg", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource101() As String
        Get
            Return ResourceManager.GetString("Message_dkh", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource102() As String
        Get
            Return ResourceManager.GetString("Message_dki", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource103() As String
        Get
            Return ResourceManager.GetString("Message_dkj", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource104() As String
        Get
            Return ResourceManager.GetString("Message_dkk", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource105() As String
        Get
            Return ResourceManager.GetString("Message_dkl", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource106() As String
        Get
            Return ResourceManager.GetString("Message_dkm", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource107() As String
        Get
            Return ResourceManager.GetString("Message_dkn", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource108() As String
        Get
            Return ResourceManager.GetString("_dkyJ_nob4Ticp4ZizOk9q_EvSzv1cSBr4RGHjWGO4sV", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource109() As String
        Get
            Return ResourceManager.GetString("Message_dko", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource110() As String
        Get
            Return ResourceManager.GetString("Message_dkp", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource111() As String
        Get
            Return ResourceManager.GetString("AVyKyuf6WT7b3phRp_rlmsQ300hGJTxGcAkuBQqDA5jS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource112() As String
        Get
            Return ResourceManager.GetString("Message_dkq", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource113() As String
        Get
            Return ResourceManager.GetString("Message_dkr", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource114() As String
        Get
            Return ResourceManager.GetString("Fo3IiVkxB0Fiuq7T2FtVxe3CuFw3PRSBf82UmQGGg72u", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource115() As String
        Get
            Return ResourceManager.GetString("JJrNjaQqRNU9yOcH1JHLlYRp44BpZJ_AT82fWi2uQRJX", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource116() As String
        Get
            Return ResourceManager.GetString("KxO9CPn2OM2E24oHgm_V5nEqTaeyXxDYkQv4fups4hkE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource117() As String
        Get
            Return ResourceManager.GetString("Message_dks", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource118() As String
        Get
            Return ResourceManager.GetString("Message_dkt", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource119() As String
        Get
            Return ResourceManager.GetString("Message_dku", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TextResource120() As String
        Get
            Return ResourceManager.GetString("Message_dkv", resourceCulture)
        End Get
    End Property
End Module
