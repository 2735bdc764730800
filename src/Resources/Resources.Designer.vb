Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RomFW.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property Image01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hdtQtDRuTQXNeMuzmycdEEfTcCnaCrLyEstccqJknIUfjaTPYCCliNVdxanrPqsbFZJmSRWwprqvjAkB" &
                    "iYCzpaPqWQfCCRVxQtZJRhxGfGvqXauwplJrosmfJSPCmUtXWtfqabkBbvUjeZTwWiMQIdJXGuzy" &
                    "RvUKMXUdvDWOBHPsYDAkzTfEHdPskHjfbljgbJWGEpB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Data01() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("djf", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Image02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kcAPufuSfNSnYDqukEZdegorQIKDLjvanVPheThDMlaSlbwAQsTDsSTDoIylVqHvRszCoJQQXVR" &
                    "sFVGpMJnSPshVCLtWUviVeeBsbtMGcCgWBbySBJYLDogZKeAdQuvbnwOaUNNTxgqMLKTaMbULXXR" &
                    "pybixsjqiHEjFMYxnwFOWyTNzKZQoZkEPeYbsfPbNpIFHbOOodgPRIvreOimSSBIWzTaowEIgeAg" &
                    "qOGYwLcLsUnHjgxexdIvnziHHnasYYjnIOBQIJpGqqQBMMrHyaLCVFtqfyR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Text01() As String
            Get
                Return ResourceManager.GetString("dji", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Image05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TGWHugYIUoQtCwXYHicIPoSdoPspOxoNmSgAlCfvZxbiBrXKbOjOXEffosTenjuWzDGkQWmFDhjSM" &
                    "jbwsiNAOapinAMtiAHpDEiylnuEbeKqVMTEQXmFVtIZNXwQKtWDZtPIBdKEnIYjQzMahIcLNCUJv" &
                    "JkNqeuiHGQbwKCmMiRMVZJNLWiCQLqXZGNstxNJOpbJileXFpyekHnWzWCUvsSwPtCqwKtOUIygx" &
                    "zfZsLxaMLnRSrsWutNWXftpinauwjKcJHYzrcckvrjEGkXFRWTbucIRGprEkCecBKILStfSQdafv" &
                    "pjyQVdZPiihyGtClYzsNHCvb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Data02() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("djk", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Text02() As String
            Get
                Return ResourceManager.GetString("djl", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Image07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SVPHSAxXXeFdNz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hMXapOixDdsxSknTBPiqByNfJROBffTEloGqhCmftXwwYfVAOAZMYKHizsRYAhRYKoMddwmzdCxdCQGd" &
                    "vNmfGGgbgXqolOfMGXmkTrWROZiVNdgjlncmulRDIkxGGxOPWkXfdVKDqVRgXKOCrHDxlsRUFici" &
                    "uQLQLTzcGBFPcZwYUlgxWuOyuQeeTCZvtbIZKAUELlvqCnULwszUCeLACMVupUJEbKVBQWOUQbml" &
                    "yXwHwShaDEsPQIXxfaOqcrOrRTuaefDaraBeQOyWniAWRGkIyRoqNwIGIEpcXHvXBSXpGsgQbsDt" &
                    "rraKimbMqMNvSvVLYWyfmdVyiuBFkYPUsOPQd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ftlfihoFcXLXUrEtXHNWcbokWcSxsCDfEitcNzDwhtGXqiPgKbUHBuBDFAJGOqMZUfSmxbfXDRpjV" &
                    "QunMlnQhweKhqXNqxhqghCLQdiiwwEjFShoGVtdDvrYAIFHEShFkyCoOiXjCEUlruEPIiGUEDnlp" &
                    "eKHXbdePyyHPtaXyJbybGgG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Data03() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("djr", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Image15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bXlHsOJvSMQHvqzQazpNDDKfxJBMpqhFWMQkFHUFKeBpnIpLJYZEztUXNGJiNxGceLliaOLTfkCY" &
                    "CVrpUpCRQcFcssWyxlrNYYKcXGluMGZPqvVsPUOYuoMBFIqhrMVttpzdKORODHEJDqmwWejcXSSj" &
                    "MIXOPECzlfWBvshACzUnkDyOWtLNcsWaWQRCqCyzEEYYUlAexjaXyfzJKJsVtpXsJvefaeJzBVii" &
                    "ffZtktgQtSybrQIshJcGPhfPYGVDSaaWcxTe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kPIcMZdaKTnOSmbpYOTxzKUeXdxTrcyuxeHRBztpDEFFTGkfylxOdWeavdEjbKjhUtRoeKnZUduu" &
                    "FPKRsSVGekQazhWYuKNtVXkaowAoxYtzbjUfTnrJpcDkcqpwnPeKQAZifkcwRhIGrQyPNqFHTEDs" &
                    "TAxyGEAhujjbKmAiLusITxsMrZjwKWqLwgOfmepNgaLIgXFaqWwYMvYWHlGhUDXXsXeeYUvgFebt" &
                    "lkfTTJGnaRzBHrXBXHsdDoQItbCWaPThUflXFmNLxjwaYdWgwtIxmxpwTXasGkMLySgbGAwlthgT" &
                    "rpkQEWZhGWvWqoDhMVENXkcGwvawxXDERWEenKokKfFcXKlRwOZYcSwGNeTIvdkiSqETkZuBhUCr" &
                    "fAimKJziyf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djs", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dju", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rDgswjBUmqcnvSrsqpIePtSKQElOVLbDQTNrSmehwhpFEFurLSZsQggxlVcrxnzbPYXcFzZD" &
                    "KbhiEMFKKuDCljnjmPGxKmkJiOqgiSlLtWhoyytYQRhCkxpgknpqsbtYrYApWZcsJrIPCykoVigs" &
                    "FhZkZKvucvTRcIxayECqoptsoZdmCAVKuASJyPQLdiPOXqntBKqRfqDQogv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zgJrcaJWbqnbinqNGaeVymkksJDeEwCVSTRfUqmoOTLDOiHdocxqJLxMvYySWfSenRJPWLsQ" &
                    "nqGfbhWKBapczMLGWFjwrURjBgPwZsHdkgCSESkOBoQvpqfaGCtQcwYTYXdvRalJSMrSJsCDUVvD" &
                    "DVtLBppWzqAoIjugopwaDHddyMRNzpwHAUQDeSuckOKcLDKayVPfYUzvsQMoYcWJutnnTqCWuUpo" &
                    "xARuCqOeaQifVUKNFFEIrAiRPWHHTskDfKysyRmhNsjdLHSygoRpQgxxSAefjHKhgeAKVRPnSWuy" &
                    "QEGIDIaebvnyNBZynGyGiCxgHIcOZdWtlygNtWcagfFkqBwUrQAMYoQOHaBufMFxZuMOUMEQeYaC" &
                    "wMpFMHWIdKVxiSFTVhuUaHLwphAfLjhzOOSvkviXpwUPZPgBGluwdGcoAtQeHrxtcVjUAKj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZyWednwWaByYaokWHldurfEQx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zbmEfMBwBVyHbyAEWpcISWErybiWPruuFheMJSuoxbYTmOgncqUpbIecWvFEdfgKbEBuTouEvnKq" &
                    "ykEkuutZXESxCCpNMqKSvOsiNmTovQunxnelrVJjlGmWlDrRzgrFcsvjsWWIaFeGKezOXDWrgbgo" &
                    "bVwJuCpOYoKFsutUyAIgcfMHEdtvJAYBMHHWZMNYPQiVTuWdKCsfTzMvIpFRItEYQJtlmWvlnjQL" &
                    "xrnJHQlHHshMuMNkHwPWLKFKBkqnGGsjiAyRCvJsIwQXbgqaIKeqTuAnlcIWZxBBzxeuOwiLnXNP" &
                    "thiVu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ujLBPVjisatNYaKasWMVsMEzAHrhJPFLucDHucPvGAvuRgseqdZRgBgieLAIdBYdUhTwWDgPH" &
                    "RPsRKiUPMrgpofsvVcibHRFcSajMwHmxJKOmoRUdgsRJrngCbABbyozzJPykyHSEEjgdQGHEHEuO" &
                    "zvkftglwGLzUKOcYSkeZZMEIGCmUsxTtulAOfTqSVWytkLTBeilWZVomrbYqtQDIsFaYOOtyuMDD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Image26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OLYvjlqKLwTYxNXDvzYFTpBelumPoncNSlYfDdHHasxvmBbBrqDvoyjYKtJpzaVYUGGMorzSsQea" &
                    "sFsjSkYyjhYUBAVJTRIzXZbfvPMzqlDXTIfEBaWOBXomhm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
