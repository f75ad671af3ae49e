Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Partial Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Si3Wave.Resources", GetType(Resources).Assembly)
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
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Public ReadOnly Property AlarmMaskSel00000() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel00001() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel00002() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel00003() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel00004() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel00005() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel00006() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10000() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10001() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10002() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10003() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10004() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10005() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlarmMaskSel10006() As String
            Get
                Return ResourceManager.GetString("AlarmMaskSel10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00100() As String
            Get
                Return ResourceManager.GetString("ALM00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00101() As String
            Get
                Return ResourceManager.GetString("ALM00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00102() As String
            Get
                Return ResourceManager.GetString("ALM00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00103() As String
            Get
                Return ResourceManager.GetString("ALM00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00104() As String
            Get
                Return ResourceManager.GetString("ALM00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00105() As String
            Get
                Return ResourceManager.GetString("ALM00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00106() As String
            Get
                Return ResourceManager.GetString("ALM00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00200() As String
            Get
                Return ResourceManager.GetString("ALM00200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00201() As String
            Get
                Return ResourceManager.GetString("ALM00201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00202() As String
            Get
                Return ResourceManager.GetString("ALM00202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00300() As String
            Get
                Return ResourceManager.GetString("ALM00300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00301() As String
            Get
                Return ResourceManager.GetString("ALM00301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00302() As String
            Get
                Return ResourceManager.GetString("ALM00302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00400() As String
            Get
                Return ResourceManager.GetString("ALM00400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00401() As String
            Get
                Return ResourceManager.GetString("ALM00401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00500() As String
            Get
                Return ResourceManager.GetString("ALM00500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00501() As String
            Get
                Return ResourceManager.GetString("ALM00501", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00600() As String
            Get
                Return ResourceManager.GetString("ALM00600", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00601() As String
            Get
                Return ResourceManager.GetString("ALM00601", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00602() As String
            Get
                Return ResourceManager.GetString("ALM00602", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00700() As String
            Get
                Return ResourceManager.GetString("ALM00700", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00701() As String
            Get
                Return ResourceManager.GetString("ALM00701", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00702() As String
            Get
                Return ResourceManager.GetString("ALM00702", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00800() As String
            Get
                Return ResourceManager.GetString("ALM00800", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00801() As String
            Get
                Return ResourceManager.GetString("ALM00801", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00900() As String
            Get
                Return ResourceManager.GetString("ALM00900", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00901() As String
            Get
                Return ResourceManager.GetString("ALM00901", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00A00() As String
            Get
                Return ResourceManager.GetString("ALM00A00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00A01() As String
            Get
                Return ResourceManager.GetString("ALM00A01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00A02() As String
            Get
                Return ResourceManager.GetString("ALM00A02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00A03() As String
            Get
                Return ResourceManager.GetString("ALM00A03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00A04() As String
            Get
                Return ResourceManager.GetString("ALM00A04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00B00() As String
            Get
                Return ResourceManager.GetString("ALM00B00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00B01() As String
            Get
                Return ResourceManager.GetString("ALM00B01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00B02() As String
            Get
                Return ResourceManager.GetString("ALM00B02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00C00() As String
            Get
                Return ResourceManager.GetString("ALM00C00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00C01() As String
            Get
                Return ResourceManager.GetString("ALM00C01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00D00() As String
            Get
                Return ResourceManager.GetString("ALM00D00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00D01() As String
            Get
                Return ResourceManager.GetString("ALM00D01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00E00() As String
            Get
                Return ResourceManager.GetString("ALM00E00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM00F00() As String
            Get
                Return ResourceManager.GetString("ALM00F00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM05AA5() As String
            Get
                Return ResourceManager.GetString("ALM05AA5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM0FFE0() As String
            Get
                Return ResourceManager.GetString("ALM0FFE0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10100() As String
            Get
                Return ResourceManager.GetString("ALM10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10101() As String
            Get
                Return ResourceManager.GetString("ALM10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10102() As String
            Get
                Return ResourceManager.GetString("ALM10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10103() As String
            Get
                Return ResourceManager.GetString("ALM10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10104() As String
            Get
                Return ResourceManager.GetString("ALM10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10105() As String
            Get
                Return ResourceManager.GetString("ALM10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10106() As String
            Get
                Return ResourceManager.GetString("ALM10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10200() As String
            Get
                Return ResourceManager.GetString("ALM10200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10201() As String
            Get
                Return ResourceManager.GetString("ALM10201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10202() As String
            Get
                Return ResourceManager.GetString("ALM10202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10300() As String
            Get
                Return ResourceManager.GetString("ALM10300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10301() As String
            Get
                Return ResourceManager.GetString("ALM10301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10302() As String
            Get
                Return ResourceManager.GetString("ALM10302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10400() As String
            Get
                Return ResourceManager.GetString("ALM10400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10401() As String
            Get
                Return ResourceManager.GetString("ALM10401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10500() As String
            Get
                Return ResourceManager.GetString("ALM10500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10501() As String
            Get
                Return ResourceManager.GetString("ALM10501", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10600() As String
            Get
                Return ResourceManager.GetString("ALM10600", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10601() As String
            Get
                Return ResourceManager.GetString("ALM10601", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10602() As String
            Get
                Return ResourceManager.GetString("ALM10602", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10700() As String
            Get
                Return ResourceManager.GetString("ALM10700", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10701() As String
            Get
                Return ResourceManager.GetString("ALM10701", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10702() As String
            Get
                Return ResourceManager.GetString("ALM10702", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10800() As String
            Get
                Return ResourceManager.GetString("ALM10800", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10801() As String
            Get
                Return ResourceManager.GetString("ALM10801", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10900() As String
            Get
                Return ResourceManager.GetString("ALM10900", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10901() As String
            Get
                Return ResourceManager.GetString("ALM10901", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10A00() As String
            Get
                Return ResourceManager.GetString("ALM10A00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10A01() As String
            Get
                Return ResourceManager.GetString("ALM10A01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10A02() As String
            Get
                Return ResourceManager.GetString("ALM10A02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10A03() As String
            Get
                Return ResourceManager.GetString("ALM10A03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10A04() As String
            Get
                Return ResourceManager.GetString("ALM10A04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10B00() As String
            Get
                Return ResourceManager.GetString("ALM10B00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10B01() As String
            Get
                Return ResourceManager.GetString("ALM10B01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10B02() As String
            Get
                Return ResourceManager.GetString("ALM10B02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10C00() As String
            Get
                Return ResourceManager.GetString("ALM10C00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10C01() As String
            Get
                Return ResourceManager.GetString("ALM10C01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10D00() As String
            Get
                Return ResourceManager.GetString("ALM10D00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10D01() As String
            Get
                Return ResourceManager.GetString("ALM10D01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10E00() As String
            Get
                Return ResourceManager.GetString("ALM10E00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM10F00() As String
            Get
                Return ResourceManager.GetString("ALM10F00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM15AA5() As String
            Get
                Return ResourceManager.GetString("ALM15AA5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ALM1FFE0() As String
            Get
                Return ResourceManager.GetString("ALM1FFE0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00000() As String
            Get
                Return ResourceManager.GetString("AlmDetail00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00100() As String
            Get
                Return ResourceManager.GetString("AlmDetail00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00101() As String
            Get
                Return ResourceManager.GetString("AlmDetail00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00102() As String
            Get
                Return ResourceManager.GetString("AlmDetail00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00103() As String
            Get
                Return ResourceManager.GetString("AlmDetail00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00104() As String
            Get
                Return ResourceManager.GetString("AlmDetail00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00105() As String
            Get
                Return ResourceManager.GetString("AlmDetail00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00106() As String
            Get
                Return ResourceManager.GetString("AlmDetail00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00200() As String
            Get
                Return ResourceManager.GetString("AlmDetail00200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00201() As String
            Get
                Return ResourceManager.GetString("AlmDetail00201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00202() As String
            Get
                Return ResourceManager.GetString("AlmDetail00202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00300() As String
            Get
                Return ResourceManager.GetString("AlmDetail00300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00301() As String
            Get
                Return ResourceManager.GetString("AlmDetail00301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00302() As String
            Get
                Return ResourceManager.GetString("AlmDetail00302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00400() As String
            Get
                Return ResourceManager.GetString("AlmDetail00400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00401() As String
            Get
                Return ResourceManager.GetString("AlmDetail00401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00500() As String
            Get
                Return ResourceManager.GetString("AlmDetail00500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00501() As String
            Get
                Return ResourceManager.GetString("AlmDetail00501", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00600() As String
            Get
                Return ResourceManager.GetString("AlmDetail00600", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00601() As String
            Get
                Return ResourceManager.GetString("AlmDetail00601", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00602() As String
            Get
                Return ResourceManager.GetString("AlmDetail00602", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00700() As String
            Get
                Return ResourceManager.GetString("AlmDetail00700", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00701() As String
            Get
                Return ResourceManager.GetString("AlmDetail00701", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00702() As String
            Get
                Return ResourceManager.GetString("AlmDetail00702", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00800() As String
            Get
                Return ResourceManager.GetString("AlmDetail00800", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00801() As String
            Get
                Return ResourceManager.GetString("AlmDetail00801", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00900() As String
            Get
                Return ResourceManager.GetString("AlmDetail00900", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00901() As String
            Get
                Return ResourceManager.GetString("AlmDetail00901", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00A00() As String
            Get
                Return ResourceManager.GetString("AlmDetail00A00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00A01() As String
            Get
                Return ResourceManager.GetString("AlmDetail00A01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00A02() As String
            Get
                Return ResourceManager.GetString("AlmDetail00A02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00A03() As String
            Get
                Return ResourceManager.GetString("AlmDetail00A03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00A04() As String
            Get
                Return ResourceManager.GetString("AlmDetail00A04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00B00() As String
            Get
                Return ResourceManager.GetString("AlmDetail00B00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00B01() As String
            Get
                Return ResourceManager.GetString("AlmDetail00B01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00B02() As String
            Get
                Return ResourceManager.GetString("AlmDetail00B02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00C00() As String
            Get
                Return ResourceManager.GetString("AlmDetail00C00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00C01() As String
            Get
                Return ResourceManager.GetString("AlmDetail00C01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00D00() As String
            Get
                Return ResourceManager.GetString("AlmDetail00D00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00D01() As String
            Get
                Return ResourceManager.GetString("AlmDetail00D01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00E00() As String
            Get
                Return ResourceManager.GetString("AlmDetail00E00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail00F00() As String
            Get
                Return ResourceManager.GetString("AlmDetail00F00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10000() As String
            Get
                Return ResourceManager.GetString("AlmDetail10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10100() As String
            Get
                Return ResourceManager.GetString("AlmDetail10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10101() As String
            Get
                Return ResourceManager.GetString("AlmDetail10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10102() As String
            Get
                Return ResourceManager.GetString("AlmDetail10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10103() As String
            Get
                Return ResourceManager.GetString("AlmDetail10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10104() As String
            Get
                Return ResourceManager.GetString("AlmDetail10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10105() As String
            Get
                Return ResourceManager.GetString("AlmDetail10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10106() As String
            Get
                Return ResourceManager.GetString("AlmDetail10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10200() As String
            Get
                Return ResourceManager.GetString("AlmDetail10200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10201() As String
            Get
                Return ResourceManager.GetString("AlmDetail10201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10202() As String
            Get
                Return ResourceManager.GetString("AlmDetail10202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10300() As String
            Get
                Return ResourceManager.GetString("AlmDetail10300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10301() As String
            Get
                Return ResourceManager.GetString("AlmDetail10301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10302() As String
            Get
                Return ResourceManager.GetString("AlmDetail10302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10400() As String
            Get
                Return ResourceManager.GetString("AlmDetail10400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10401() As String
            Get
                Return ResourceManager.GetString("AlmDetail10401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10500() As String
            Get
                Return ResourceManager.GetString("AlmDetail10500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10501() As String
            Get
                Return ResourceManager.GetString("AlmDetail10501", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10600() As String
            Get
                Return ResourceManager.GetString("AlmDetail10600", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10601() As String
            Get
                Return ResourceManager.GetString("AlmDetail10601", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10602() As String
            Get
                Return ResourceManager.GetString("AlmDetail10602", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10700() As String
            Get
                Return ResourceManager.GetString("AlmDetail10700", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10701() As String
            Get
                Return ResourceManager.GetString("AlmDetail10701", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10702() As String
            Get
                Return ResourceManager.GetString("AlmDetail10702", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10800() As String
            Get
                Return ResourceManager.GetString("AlmDetail10800", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10801() As String
            Get
                Return ResourceManager.GetString("AlmDetail10801", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10900() As String
            Get
                Return ResourceManager.GetString("AlmDetail10900", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10901() As String
            Get
                Return ResourceManager.GetString("AlmDetail10901", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10A00() As String
            Get
                Return ResourceManager.GetString("AlmDetail10A00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10A01() As String
            Get
                Return ResourceManager.GetString("AlmDetail10A01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10A02() As String
            Get
                Return ResourceManager.GetString("AlmDetail10A02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10A03() As String
            Get
                Return ResourceManager.GetString("AlmDetail10A03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10A04() As String
            Get
                Return ResourceManager.GetString("AlmDetail10A04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10B00() As String
            Get
                Return ResourceManager.GetString("AlmDetail10B00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10B01() As String
            Get
                Return ResourceManager.GetString("AlmDetail10B01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10B02() As String
            Get
                Return ResourceManager.GetString("AlmDetail10B02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10C00() As String
            Get
                Return ResourceManager.GetString("AlmDetail10C00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10C01() As String
            Get
                Return ResourceManager.GetString("AlmDetail10C01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10D00() As String
            Get
                Return ResourceManager.GetString("AlmDetail10D00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10D01() As String
            Get
                Return ResourceManager.GetString("AlmDetail10D01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10E00() As String
            Get
                Return ResourceManager.GetString("AlmDetail10E00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property AlmDetail10F00() As String
            Get
                Return ResourceManager.GetString("AlmDetail10F00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00000() As String
            Get
                Return ResourceManager.GetString("almstr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00001() As String
            Get
                Return ResourceManager.GetString("almstr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00002() As String
            Get
                Return ResourceManager.GetString("almstr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00003() As String
            Get
                Return ResourceManager.GetString("almstr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00004() As String
            Get
                Return ResourceManager.GetString("almstr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00005() As String
            Get
                Return ResourceManager.GetString("almstr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00006() As String
            Get
                Return ResourceManager.GetString("almstr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00007() As String
            Get
                Return ResourceManager.GetString("almstr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00008() As String
            Get
                Return ResourceManager.GetString("almstr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00009() As String
            Get
                Return ResourceManager.GetString("almstr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00010() As String
            Get
                Return ResourceManager.GetString("almstr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00011() As String
            Get
                Return ResourceManager.GetString("almstr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr00012() As String
            Get
                Return ResourceManager.GetString("almstr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr02000() As String
            Get
                Return ResourceManager.GetString("almstr02000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr02001() As String
            Get
                Return ResourceManager.GetString("almstr02001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr02002() As String
            Get
                Return ResourceManager.GetString("almstr02002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr02003() As String
            Get
                Return ResourceManager.GetString("almstr02003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10000() As String
            Get
                Return ResourceManager.GetString("almstr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10001() As String
            Get
                Return ResourceManager.GetString("almstr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10002() As String
            Get
                Return ResourceManager.GetString("almstr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10003() As String
            Get
                Return ResourceManager.GetString("almstr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10004() As String
            Get
                Return ResourceManager.GetString("almstr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10005() As String
            Get
                Return ResourceManager.GetString("almstr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10006() As String
            Get
                Return ResourceManager.GetString("almstr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10007() As String
            Get
                Return ResourceManager.GetString("almstr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10008() As String
            Get
                Return ResourceManager.GetString("almstr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10009() As String
            Get
                Return ResourceManager.GetString("almstr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10010() As String
            Get
                Return ResourceManager.GetString("almstr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10011() As String
            Get
                Return ResourceManager.GetString("almstr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr10012() As String
            Get
                Return ResourceManager.GetString("almstr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr12000() As String
            Get
                Return ResourceManager.GetString("almstr12000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr12001() As String
            Get
                Return ResourceManager.GetString("almstr12001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr12002() As String
            Get
                Return ResourceManager.GetString("almstr12002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property almstr12003() As String
            Get
                Return ResourceManager.GetString("almstr12003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property BtnCancel00000() As String
            Get
                Return ResourceManager.GetString("BtnCancel00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property BtnCancel10000() As String
            Get
                Return ResourceManager.GetString("BtnCancel10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property BtnOK00000() As String
            Get
                Return ResourceManager.GetString("BtnOK00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property BtnOK10000() As String
            Get
                Return ResourceManager.GetString("BtnOK10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat00000() As String
            Get
                Return ResourceManager.GetString("ComFormat00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat00001() As String
            Get
                Return ResourceManager.GetString("ComFormat00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat00002() As String
            Get
                Return ResourceManager.GetString("ComFormat00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat00003() As String
            Get
                Return ResourceManager.GetString("ComFormat00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat00004() As String
            Get
                Return ResourceManager.GetString("ComFormat00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat00005() As String
            Get
                Return ResourceManager.GetString("ComFormat00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat10000() As String
            Get
                Return ResourceManager.GetString("ComFormat10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat10001() As String
            Get
                Return ResourceManager.GetString("ComFormat10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat10002() As String
            Get
                Return ResourceManager.GetString("ComFormat10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat10003() As String
            Get
                Return ResourceManager.GetString("ComFormat10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat10004() As String
            Get
                Return ResourceManager.GetString("ComFormat10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComFormat10005() As String
            Get
                Return ResourceManager.GetString("ComFormat10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00000() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00001() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00002() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00003() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00004() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00005() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00006() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00006", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
