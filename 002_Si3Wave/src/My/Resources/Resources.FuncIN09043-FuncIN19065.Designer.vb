Option Strict On
Option Explicit On

Namespace My.Resources

    Public Module Resources

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Public ReadOnly Property FuncIN09043() As String
            Get
                Return ResourceManager.GetString("FuncIN09043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09044() As String
            Get
                Return ResourceManager.GetString("FuncIN09044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09045() As String
            Get
                Return ResourceManager.GetString("FuncIN09045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09046() As String
            Get
                Return ResourceManager.GetString("FuncIN09046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09047() As String
            Get
                Return ResourceManager.GetString("FuncIN09047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09048() As String
            Get
                Return ResourceManager.GetString("FuncIN09048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09049() As String
            Get
                Return ResourceManager.GetString("FuncIN09049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09050() As String
            Get
                Return ResourceManager.GetString("FuncIN09050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09051() As String
            Get
                Return ResourceManager.GetString("FuncIN09051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09052() As String
            Get
                Return ResourceManager.GetString("FuncIN09052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09053() As String
            Get
                Return ResourceManager.GetString("FuncIN09053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09054() As String
            Get
                Return ResourceManager.GetString("FuncIN09054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09055() As String
            Get
                Return ResourceManager.GetString("FuncIN09055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09056() As String
            Get
                Return ResourceManager.GetString("FuncIN09056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09057() As String
            Get
                Return ResourceManager.GetString("FuncIN09057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09058() As String
            Get
                Return ResourceManager.GetString("FuncIN09058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09059() As String
            Get
                Return ResourceManager.GetString("FuncIN09059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09060() As String
            Get
                Return ResourceManager.GetString("FuncIN09060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09061() As String
            Get
                Return ResourceManager.GetString("FuncIN09061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09062() As String
            Get
                Return ResourceManager.GetString("FuncIN09062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09063() As String
            Get
                Return ResourceManager.GetString("FuncIN09063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09064() As String
            Get
                Return ResourceManager.GetString("FuncIN09064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09065() As String
            Get
                Return ResourceManager.GetString("FuncIN09065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09066() As String
            Get
                Return ResourceManager.GetString("FuncIN09066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09067() As String
            Get
                Return ResourceManager.GetString("FuncIN09067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09068() As String
            Get
                Return ResourceManager.GetString("FuncIN09068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09069() As String
            Get
                Return ResourceManager.GetString("FuncIN09069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09070() As String
            Get
                Return ResourceManager.GetString("FuncIN09070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09071() As String
            Get
                Return ResourceManager.GetString("FuncIN09071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09072() As String
            Get
                Return ResourceManager.GetString("FuncIN09072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09073() As String
            Get
                Return ResourceManager.GetString("FuncIN09073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09074() As String
            Get
                Return ResourceManager.GetString("FuncIN09074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09075() As String
            Get
                Return ResourceManager.GetString("FuncIN09075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09076() As String
            Get
                Return ResourceManager.GetString("FuncIN09076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09077() As String
            Get
                Return ResourceManager.GetString("FuncIN09077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09078() As String
            Get
                Return ResourceManager.GetString("FuncIN09078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09079() As String
            Get
                Return ResourceManager.GetString("FuncIN09079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09080() As String
            Get
                Return ResourceManager.GetString("FuncIN09080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09081() As String
            Get
                Return ResourceManager.GetString("FuncIN09081", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09082() As String
            Get
                Return ResourceManager.GetString("FuncIN09082", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09083() As String
            Get
                Return ResourceManager.GetString("FuncIN09083", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09084() As String
            Get
                Return ResourceManager.GetString("FuncIN09084", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09085() As String
            Get
                Return ResourceManager.GetString("FuncIN09085", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09086() As String
            Get
                Return ResourceManager.GetString("FuncIN09086", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09087() As String
            Get
                Return ResourceManager.GetString("FuncIN09087", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09088() As String
            Get
                Return ResourceManager.GetString("FuncIN09088", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09089() As String
            Get
                Return ResourceManager.GetString("FuncIN09089", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09090() As String
            Get
                Return ResourceManager.GetString("FuncIN09090", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09091() As String
            Get
                Return ResourceManager.GetString("FuncIN09091", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09092() As String
            Get
                Return ResourceManager.GetString("FuncIN09092", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09093() As String
            Get
                Return ResourceManager.GetString("FuncIN09093", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09094() As String
            Get
                Return ResourceManager.GetString("FuncIN09094", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09095() As String
            Get
                Return ResourceManager.GetString("FuncIN09095", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09096() As String
            Get
                Return ResourceManager.GetString("FuncIN09096", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09097() As String
            Get
                Return ResourceManager.GetString("FuncIN09097", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09098() As String
            Get
                Return ResourceManager.GetString("FuncIN09098", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09099() As String
            Get
                Return ResourceManager.GetString("FuncIN09099", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09100() As String
            Get
                Return ResourceManager.GetString("FuncIN09100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09101() As String
            Get
                Return ResourceManager.GetString("FuncIN09101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09102() As String
            Get
                Return ResourceManager.GetString("FuncIN09102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09103() As String
            Get
                Return ResourceManager.GetString("FuncIN09103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09104() As String
            Get
                Return ResourceManager.GetString("FuncIN09104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09105() As String
            Get
                Return ResourceManager.GetString("FuncIN09105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09106() As String
            Get
                Return ResourceManager.GetString("FuncIN09106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09107() As String
            Get
                Return ResourceManager.GetString("FuncIN09107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09108() As String
            Get
                Return ResourceManager.GetString("FuncIN09108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09109() As String
            Get
                Return ResourceManager.GetString("FuncIN09109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09110() As String
            Get
                Return ResourceManager.GetString("FuncIN09110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09111() As String
            Get
                Return ResourceManager.GetString("FuncIN09111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10000() As String
            Get
                Return ResourceManager.GetString("FuncIN10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10001() As String
            Get
                Return ResourceManager.GetString("FuncIN10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10002() As String
            Get
                Return ResourceManager.GetString("FuncIN10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10003() As String
            Get
                Return ResourceManager.GetString("FuncIN10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10004() As String
            Get
                Return ResourceManager.GetString("FuncIN10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10005() As String
            Get
                Return ResourceManager.GetString("FuncIN10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10006() As String
            Get
                Return ResourceManager.GetString("FuncIN10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10007() As String
            Get
                Return ResourceManager.GetString("FuncIN10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10008() As String
            Get
                Return ResourceManager.GetString("FuncIN10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10009() As String
            Get
                Return ResourceManager.GetString("FuncIN10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10010() As String
            Get
                Return ResourceManager.GetString("FuncIN10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10011() As String
            Get
                Return ResourceManager.GetString("FuncIN10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10012() As String
            Get
                Return ResourceManager.GetString("FuncIN10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10013() As String
            Get
                Return ResourceManager.GetString("FuncIN10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10014() As String
            Get
                Return ResourceManager.GetString("FuncIN10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10015() As String
            Get
                Return ResourceManager.GetString("FuncIN10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10016() As String
            Get
                Return ResourceManager.GetString("FuncIN10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10017() As String
            Get
                Return ResourceManager.GetString("FuncIN10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10018() As String
            Get
                Return ResourceManager.GetString("FuncIN10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10019() As String
            Get
                Return ResourceManager.GetString("FuncIN10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10020() As String
            Get
                Return ResourceManager.GetString("FuncIN10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10021() As String
            Get
                Return ResourceManager.GetString("FuncIN10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10022() As String
            Get
                Return ResourceManager.GetString("FuncIN10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10023() As String
            Get
                Return ResourceManager.GetString("FuncIN10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10024() As String
            Get
                Return ResourceManager.GetString("FuncIN10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10025() As String
            Get
                Return ResourceManager.GetString("FuncIN10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10026() As String
            Get
                Return ResourceManager.GetString("FuncIN10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10027() As String
            Get
                Return ResourceManager.GetString("FuncIN10027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10028() As String
            Get
                Return ResourceManager.GetString("FuncIN10028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10029() As String
            Get
                Return ResourceManager.GetString("FuncIN10029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10030() As String
            Get
                Return ResourceManager.GetString("FuncIN10030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10031() As String
            Get
                Return ResourceManager.GetString("FuncIN10031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10032() As String
            Get
                Return ResourceManager.GetString("FuncIN10032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10033() As String
            Get
                Return ResourceManager.GetString("FuncIN10033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10034() As String
            Get
                Return ResourceManager.GetString("FuncIN10034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10035() As String
            Get
                Return ResourceManager.GetString("FuncIN10035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10036() As String
            Get
                Return ResourceManager.GetString("FuncIN10036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10037() As String
            Get
                Return ResourceManager.GetString("FuncIN10037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10038() As String
            Get
                Return ResourceManager.GetString("FuncIN10038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10039() As String
            Get
                Return ResourceManager.GetString("FuncIN10039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10040() As String
            Get
                Return ResourceManager.GetString("FuncIN10040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10041() As String
            Get
                Return ResourceManager.GetString("FuncIN10041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10042() As String
            Get
                Return ResourceManager.GetString("FuncIN10042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10043() As String
            Get
                Return ResourceManager.GetString("FuncIN10043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10044() As String
            Get
                Return ResourceManager.GetString("FuncIN10044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10045() As String
            Get
                Return ResourceManager.GetString("FuncIN10045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10046() As String
            Get
                Return ResourceManager.GetString("FuncIN10046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10047() As String
            Get
                Return ResourceManager.GetString("FuncIN10047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10048() As String
            Get
                Return ResourceManager.GetString("FuncIN10048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10049() As String
            Get
                Return ResourceManager.GetString("FuncIN10049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10050() As String
            Get
                Return ResourceManager.GetString("FuncIN10050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10051() As String
            Get
                Return ResourceManager.GetString("FuncIN10051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10052() As String
            Get
                Return ResourceManager.GetString("FuncIN10052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10053() As String
            Get
                Return ResourceManager.GetString("FuncIN10053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10054() As String
            Get
                Return ResourceManager.GetString("FuncIN10054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10055() As String
            Get
                Return ResourceManager.GetString("FuncIN10055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10056() As String
            Get
                Return ResourceManager.GetString("FuncIN10056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10057() As String
            Get
                Return ResourceManager.GetString("FuncIN10057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10058() As String
            Get
                Return ResourceManager.GetString("FuncIN10058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10059() As String
            Get
                Return ResourceManager.GetString("FuncIN10059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10060() As String
            Get
                Return ResourceManager.GetString("FuncIN10060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10061() As String
            Get
                Return ResourceManager.GetString("FuncIN10061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10062() As String
            Get
                Return ResourceManager.GetString("FuncIN10062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10063() As String
            Get
                Return ResourceManager.GetString("FuncIN10063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10064() As String
            Get
                Return ResourceManager.GetString("FuncIN10064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10065() As String
            Get
                Return ResourceManager.GetString("FuncIN10065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10066() As String
            Get
                Return ResourceManager.GetString("FuncIN10066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10067() As String
            Get
                Return ResourceManager.GetString("FuncIN10067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10068() As String
            Get
                Return ResourceManager.GetString("FuncIN10068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10069() As String
            Get
                Return ResourceManager.GetString("FuncIN10069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10070() As String
            Get
                Return ResourceManager.GetString("FuncIN10070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10071() As String
            Get
                Return ResourceManager.GetString("FuncIN10071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10072() As String
            Get
                Return ResourceManager.GetString("FuncIN10072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10073() As String
            Get
                Return ResourceManager.GetString("FuncIN10073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10074() As String
            Get
                Return ResourceManager.GetString("FuncIN10074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10075() As String
            Get
                Return ResourceManager.GetString("FuncIN10075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10076() As String
            Get
                Return ResourceManager.GetString("FuncIN10076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10077() As String
            Get
                Return ResourceManager.GetString("FuncIN10077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10078() As String
            Get
                Return ResourceManager.GetString("FuncIN10078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10079() As String
            Get
                Return ResourceManager.GetString("FuncIN10079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10080() As String
            Get
                Return ResourceManager.GetString("FuncIN10080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10081() As String
            Get
                Return ResourceManager.GetString("FuncIN10081", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10082() As String
            Get
                Return ResourceManager.GetString("FuncIN10082", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10083() As String
            Get
                Return ResourceManager.GetString("FuncIN10083", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10084() As String
            Get
                Return ResourceManager.GetString("FuncIN10084", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10085() As String
            Get
                Return ResourceManager.GetString("FuncIN10085", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10086() As String
            Get
                Return ResourceManager.GetString("FuncIN10086", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10087() As String
            Get
                Return ResourceManager.GetString("FuncIN10087", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10088() As String
            Get
                Return ResourceManager.GetString("FuncIN10088", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10089() As String
            Get
                Return ResourceManager.GetString("FuncIN10089", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10090() As String
            Get
                Return ResourceManager.GetString("FuncIN10090", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10091() As String
            Get
                Return ResourceManager.GetString("FuncIN10091", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10092() As String
            Get
                Return ResourceManager.GetString("FuncIN10092", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10093() As String
            Get
                Return ResourceManager.GetString("FuncIN10093", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10094() As String
            Get
                Return ResourceManager.GetString("FuncIN10094", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10095() As String
            Get
                Return ResourceManager.GetString("FuncIN10095", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10096() As String
            Get
                Return ResourceManager.GetString("FuncIN10096", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10097() As String
            Get
                Return ResourceManager.GetString("FuncIN10097", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10098() As String
            Get
                Return ResourceManager.GetString("FuncIN10098", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10099() As String
            Get
                Return ResourceManager.GetString("FuncIN10099", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10100() As String
            Get
                Return ResourceManager.GetString("FuncIN10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10101() As String
            Get
                Return ResourceManager.GetString("FuncIN10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10102() As String
            Get
                Return ResourceManager.GetString("FuncIN10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10103() As String
            Get
                Return ResourceManager.GetString("FuncIN10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10104() As String
            Get
                Return ResourceManager.GetString("FuncIN10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10105() As String
            Get
                Return ResourceManager.GetString("FuncIN10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10106() As String
            Get
                Return ResourceManager.GetString("FuncIN10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10107() As String
            Get
                Return ResourceManager.GetString("FuncIN10107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10108() As String
            Get
                Return ResourceManager.GetString("FuncIN10108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10109() As String
            Get
                Return ResourceManager.GetString("FuncIN10109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10110() As String
            Get
                Return ResourceManager.GetString("FuncIN10110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN10111() As String
            Get
                Return ResourceManager.GetString("FuncIN10111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19000() As String
            Get
                Return ResourceManager.GetString("FuncIN19000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19001() As String
            Get
                Return ResourceManager.GetString("FuncIN19001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19002() As String
            Get
                Return ResourceManager.GetString("FuncIN19002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19003() As String
            Get
                Return ResourceManager.GetString("FuncIN19003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19004() As String
            Get
                Return ResourceManager.GetString("FuncIN19004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19005() As String
            Get
                Return ResourceManager.GetString("FuncIN19005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19006() As String
            Get
                Return ResourceManager.GetString("FuncIN19006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19007() As String
            Get
                Return ResourceManager.GetString("FuncIN19007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19008() As String
            Get
                Return ResourceManager.GetString("FuncIN19008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19009() As String
            Get
                Return ResourceManager.GetString("FuncIN19009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19010() As String
            Get
                Return ResourceManager.GetString("FuncIN19010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19011() As String
            Get
                Return ResourceManager.GetString("FuncIN19011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19012() As String
            Get
                Return ResourceManager.GetString("FuncIN19012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19013() As String
            Get
                Return ResourceManager.GetString("FuncIN19013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19014() As String
            Get
                Return ResourceManager.GetString("FuncIN19014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19015() As String
            Get
                Return ResourceManager.GetString("FuncIN19015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19016() As String
            Get
                Return ResourceManager.GetString("FuncIN19016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19017() As String
            Get
                Return ResourceManager.GetString("FuncIN19017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19018() As String
            Get
                Return ResourceManager.GetString("FuncIN19018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19019() As String
            Get
                Return ResourceManager.GetString("FuncIN19019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19020() As String
            Get
                Return ResourceManager.GetString("FuncIN19020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19021() As String
            Get
                Return ResourceManager.GetString("FuncIN19021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19022() As String
            Get
                Return ResourceManager.GetString("FuncIN19022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19023() As String
            Get
                Return ResourceManager.GetString("FuncIN19023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19024() As String
            Get
                Return ResourceManager.GetString("FuncIN19024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19025() As String
            Get
                Return ResourceManager.GetString("FuncIN19025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19026() As String
            Get
                Return ResourceManager.GetString("FuncIN19026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19027() As String
            Get
                Return ResourceManager.GetString("FuncIN19027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19028() As String
            Get
                Return ResourceManager.GetString("FuncIN19028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19029() As String
            Get
                Return ResourceManager.GetString("FuncIN19029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19030() As String
            Get
                Return ResourceManager.GetString("FuncIN19030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19031() As String
            Get
                Return ResourceManager.GetString("FuncIN19031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19032() As String
            Get
                Return ResourceManager.GetString("FuncIN19032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19033() As String
            Get
                Return ResourceManager.GetString("FuncIN19033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19034() As String
            Get
                Return ResourceManager.GetString("FuncIN19034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19035() As String
            Get
                Return ResourceManager.GetString("FuncIN19035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19036() As String
            Get
                Return ResourceManager.GetString("FuncIN19036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19037() As String
            Get
                Return ResourceManager.GetString("FuncIN19037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19038() As String
            Get
                Return ResourceManager.GetString("FuncIN19038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19039() As String
            Get
                Return ResourceManager.GetString("FuncIN19039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19040() As String
            Get
                Return ResourceManager.GetString("FuncIN19040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19041() As String
            Get
                Return ResourceManager.GetString("FuncIN19041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19042() As String
            Get
                Return ResourceManager.GetString("FuncIN19042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19043() As String
            Get
                Return ResourceManager.GetString("FuncIN19043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19044() As String
            Get
                Return ResourceManager.GetString("FuncIN19044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19045() As String
            Get
                Return ResourceManager.GetString("FuncIN19045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19046() As String
            Get
                Return ResourceManager.GetString("FuncIN19046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19047() As String
            Get
                Return ResourceManager.GetString("FuncIN19047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19048() As String
            Get
                Return ResourceManager.GetString("FuncIN19048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19049() As String
            Get
                Return ResourceManager.GetString("FuncIN19049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19050() As String
            Get
                Return ResourceManager.GetString("FuncIN19050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19051() As String
            Get
                Return ResourceManager.GetString("FuncIN19051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19052() As String
            Get
                Return ResourceManager.GetString("FuncIN19052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19053() As String
            Get
                Return ResourceManager.GetString("FuncIN19053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19054() As String
            Get
                Return ResourceManager.GetString("FuncIN19054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19055() As String
            Get
                Return ResourceManager.GetString("FuncIN19055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19056() As String
            Get
                Return ResourceManager.GetString("FuncIN19056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19057() As String
            Get
                Return ResourceManager.GetString("FuncIN19057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19058() As String
            Get
                Return ResourceManager.GetString("FuncIN19058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19059() As String
            Get
                Return ResourceManager.GetString("FuncIN19059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19060() As String
            Get
                Return ResourceManager.GetString("FuncIN19060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19061() As String
            Get
                Return ResourceManager.GetString("FuncIN19061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19062() As String
            Get
                Return ResourceManager.GetString("FuncIN19062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19063() As String
            Get
                Return ResourceManager.GetString("FuncIN19063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19064() As String
            Get
                Return ResourceManager.GetString("FuncIN19064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19065() As String
            Get
                Return ResourceManager.GetString("FuncIN19065", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
