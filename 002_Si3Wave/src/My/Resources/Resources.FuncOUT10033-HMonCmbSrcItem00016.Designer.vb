Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property FuncOUT10033() As String
            Get
                Return ResourceManager.GetString("FuncOUT10033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10034() As String
            Get
                Return ResourceManager.GetString("FuncOUT10034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10035() As String
            Get
                Return ResourceManager.GetString("FuncOUT10035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10036() As String
            Get
                Return ResourceManager.GetString("FuncOUT10036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10037() As String
            Get
                Return ResourceManager.GetString("FuncOUT10037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10038() As String
            Get
                Return ResourceManager.GetString("FuncOUT10038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10039() As String
            Get
                Return ResourceManager.GetString("FuncOUT10039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10040() As String
            Get
                Return ResourceManager.GetString("FuncOUT10040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10041() As String
            Get
                Return ResourceManager.GetString("FuncOUT10041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10042() As String
            Get
                Return ResourceManager.GetString("FuncOUT10042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10043() As String
            Get
                Return ResourceManager.GetString("FuncOUT10043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10044() As String
            Get
                Return ResourceManager.GetString("FuncOUT10044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10045() As String
            Get
                Return ResourceManager.GetString("FuncOUT10045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10046() As String
            Get
                Return ResourceManager.GetString("FuncOUT10046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10047() As String
            Get
                Return ResourceManager.GetString("FuncOUT10047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10048() As String
            Get
                Return ResourceManager.GetString("FuncOUT10048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10049() As String
            Get
                Return ResourceManager.GetString("FuncOUT10049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10050() As String
            Get
                Return ResourceManager.GetString("FuncOUT10050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10051() As String
            Get
                Return ResourceManager.GetString("FuncOUT10051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10052() As String
            Get
                Return ResourceManager.GetString("FuncOUT10052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10053() As String
            Get
                Return ResourceManager.GetString("FuncOUT10053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10054() As String
            Get
                Return ResourceManager.GetString("FuncOUT10054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10055() As String
            Get
                Return ResourceManager.GetString("FuncOUT10055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10056() As String
            Get
                Return ResourceManager.GetString("FuncOUT10056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10057() As String
            Get
                Return ResourceManager.GetString("FuncOUT10057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10058() As String
            Get
                Return ResourceManager.GetString("FuncOUT10058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10059() As String
            Get
                Return ResourceManager.GetString("FuncOUT10059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10060() As String
            Get
                Return ResourceManager.GetString("FuncOUT10060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10061() As String
            Get
                Return ResourceManager.GetString("FuncOUT10061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10062() As String
            Get
                Return ResourceManager.GetString("FuncOUT10062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10063() As String
            Get
                Return ResourceManager.GetString("FuncOUT10063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10064() As String
            Get
                Return ResourceManager.GetString("FuncOUT10064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10065() As String
            Get
                Return ResourceManager.GetString("FuncOUT10065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10066() As String
            Get
                Return ResourceManager.GetString("FuncOUT10066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10067() As String
            Get
                Return ResourceManager.GetString("FuncOUT10067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10068() As String
            Get
                Return ResourceManager.GetString("FuncOUT10068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10069() As String
            Get
                Return ResourceManager.GetString("FuncOUT10069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10070() As String
            Get
                Return ResourceManager.GetString("FuncOUT10070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10071() As String
            Get
                Return ResourceManager.GetString("FuncOUT10071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10072() As String
            Get
                Return ResourceManager.GetString("FuncOUT10072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10073() As String
            Get
                Return ResourceManager.GetString("FuncOUT10073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10074() As String
            Get
                Return ResourceManager.GetString("FuncOUT10074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10075() As String
            Get
                Return ResourceManager.GetString("FuncOUT10075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10076() As String
            Get
                Return ResourceManager.GetString("FuncOUT10076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10077() As String
            Get
                Return ResourceManager.GetString("FuncOUT10077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10078() As String
            Get
                Return ResourceManager.GetString("FuncOUT10078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10079() As String
            Get
                Return ResourceManager.GetString("FuncOUT10079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19000() As String
            Get
                Return ResourceManager.GetString("FuncOUT19000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19001() As String
            Get
                Return ResourceManager.GetString("FuncOUT19001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19002() As String
            Get
                Return ResourceManager.GetString("FuncOUT19002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19003() As String
            Get
                Return ResourceManager.GetString("FuncOUT19003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19004() As String
            Get
                Return ResourceManager.GetString("FuncOUT19004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19005() As String
            Get
                Return ResourceManager.GetString("FuncOUT19005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19006() As String
            Get
                Return ResourceManager.GetString("FuncOUT19006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19007() As String
            Get
                Return ResourceManager.GetString("FuncOUT19007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19008() As String
            Get
                Return ResourceManager.GetString("FuncOUT19008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19009() As String
            Get
                Return ResourceManager.GetString("FuncOUT19009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19010() As String
            Get
                Return ResourceManager.GetString("FuncOUT19010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19011() As String
            Get
                Return ResourceManager.GetString("FuncOUT19011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19012() As String
            Get
                Return ResourceManager.GetString("FuncOUT19012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19013() As String
            Get
                Return ResourceManager.GetString("FuncOUT19013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19014() As String
            Get
                Return ResourceManager.GetString("FuncOUT19014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19015() As String
            Get
                Return ResourceManager.GetString("FuncOUT19015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19016() As String
            Get
                Return ResourceManager.GetString("FuncOUT19016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19017() As String
            Get
                Return ResourceManager.GetString("FuncOUT19017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19018() As String
            Get
                Return ResourceManager.GetString("FuncOUT19018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19019() As String
            Get
                Return ResourceManager.GetString("FuncOUT19019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19020() As String
            Get
                Return ResourceManager.GetString("FuncOUT19020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19021() As String
            Get
                Return ResourceManager.GetString("FuncOUT19021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19022() As String
            Get
                Return ResourceManager.GetString("FuncOUT19022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19023() As String
            Get
                Return ResourceManager.GetString("FuncOUT19023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19024() As String
            Get
                Return ResourceManager.GetString("FuncOUT19024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19025() As String
            Get
                Return ResourceManager.GetString("FuncOUT19025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19026() As String
            Get
                Return ResourceManager.GetString("FuncOUT19026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19027() As String
            Get
                Return ResourceManager.GetString("FuncOUT19027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19028() As String
            Get
                Return ResourceManager.GetString("FuncOUT19028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19029() As String
            Get
                Return ResourceManager.GetString("FuncOUT19029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19030() As String
            Get
                Return ResourceManager.GetString("FuncOUT19030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19031() As String
            Get
                Return ResourceManager.GetString("FuncOUT19031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19032() As String
            Get
                Return ResourceManager.GetString("FuncOUT19032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19033() As String
            Get
                Return ResourceManager.GetString("FuncOUT19033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19034() As String
            Get
                Return ResourceManager.GetString("FuncOUT19034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19035() As String
            Get
                Return ResourceManager.GetString("FuncOUT19035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19036() As String
            Get
                Return ResourceManager.GetString("FuncOUT19036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19037() As String
            Get
                Return ResourceManager.GetString("FuncOUT19037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19038() As String
            Get
                Return ResourceManager.GetString("FuncOUT19038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19039() As String
            Get
                Return ResourceManager.GetString("FuncOUT19039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19040() As String
            Get
                Return ResourceManager.GetString("FuncOUT19040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19041() As String
            Get
                Return ResourceManager.GetString("FuncOUT19041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19042() As String
            Get
                Return ResourceManager.GetString("FuncOUT19042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19043() As String
            Get
                Return ResourceManager.GetString("FuncOUT19043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19044() As String
            Get
                Return ResourceManager.GetString("FuncOUT19044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19045() As String
            Get
                Return ResourceManager.GetString("FuncOUT19045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19046() As String
            Get
                Return ResourceManager.GetString("FuncOUT19046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19047() As String
            Get
                Return ResourceManager.GetString("FuncOUT19047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19048() As String
            Get
                Return ResourceManager.GetString("FuncOUT19048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19049() As String
            Get
                Return ResourceManager.GetString("FuncOUT19049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19050() As String
            Get
                Return ResourceManager.GetString("FuncOUT19050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19051() As String
            Get
                Return ResourceManager.GetString("FuncOUT19051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19052() As String
            Get
                Return ResourceManager.GetString("FuncOUT19052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19053() As String
            Get
                Return ResourceManager.GetString("FuncOUT19053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19054() As String
            Get
                Return ResourceManager.GetString("FuncOUT19054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19055() As String
            Get
                Return ResourceManager.GetString("FuncOUT19055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19056() As String
            Get
                Return ResourceManager.GetString("FuncOUT19056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19057() As String
            Get
                Return ResourceManager.GetString("FuncOUT19057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19058() As String
            Get
                Return ResourceManager.GetString("FuncOUT19058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19059() As String
            Get
                Return ResourceManager.GetString("FuncOUT19059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19060() As String
            Get
                Return ResourceManager.GetString("FuncOUT19060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19061() As String
            Get
                Return ResourceManager.GetString("FuncOUT19061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19062() As String
            Get
                Return ResourceManager.GetString("FuncOUT19062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19063() As String
            Get
                Return ResourceManager.GetString("FuncOUT19063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19064() As String
            Get
                Return ResourceManager.GetString("FuncOUT19064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19065() As String
            Get
                Return ResourceManager.GetString("FuncOUT19065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19066() As String
            Get
                Return ResourceManager.GetString("FuncOUT19066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19067() As String
            Get
                Return ResourceManager.GetString("FuncOUT19067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19068() As String
            Get
                Return ResourceManager.GetString("FuncOUT19068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19069() As String
            Get
                Return ResourceManager.GetString("FuncOUT19069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19070() As String
            Get
                Return ResourceManager.GetString("FuncOUT19070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19071() As String
            Get
                Return ResourceManager.GetString("FuncOUT19071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19072() As String
            Get
                Return ResourceManager.GetString("FuncOUT19072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19073() As String
            Get
                Return ResourceManager.GetString("FuncOUT19073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19074() As String
            Get
                Return ResourceManager.GetString("FuncOUT19074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19075() As String
            Get
                Return ResourceManager.GetString("FuncOUT19075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19076() As String
            Get
                Return ResourceManager.GetString("FuncOUT19076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19077() As String
            Get
                Return ResourceManager.GetString("FuncOUT19077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19078() As String
            Get
                Return ResourceManager.GetString("FuncOUT19078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT19079() As String
            Get
                Return ResourceManager.GetString("FuncOUT19079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00000() As String
            Get
                Return ResourceManager.GetString("GainStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00001() As String
            Get
                Return ResourceManager.GetString("GainStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00002() As String
            Get
                Return ResourceManager.GetString("GainStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00003() As String
            Get
                Return ResourceManager.GetString("GainStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00004() As String
            Get
                Return ResourceManager.GetString("GainStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00005() As String
            Get
                Return ResourceManager.GetString("GainStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00006() As String
            Get
                Return ResourceManager.GetString("GainStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00007() As String
            Get
                Return ResourceManager.GetString("GainStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00008() As String
            Get
                Return ResourceManager.GetString("GainStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00009() As String
            Get
                Return ResourceManager.GetString("GainStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00010() As String
            Get
                Return ResourceManager.GetString("GainStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00011() As String
            Get
                Return ResourceManager.GetString("GainStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00012() As String
            Get
                Return ResourceManager.GetString("GainStr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00013() As String
            Get
                Return ResourceManager.GetString("GainStr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00014() As String
            Get
                Return ResourceManager.GetString("GainStr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00015() As String
            Get
                Return ResourceManager.GetString("GainStr00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00016() As String
            Get
                Return ResourceManager.GetString("GainStr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00017() As String
            Get
                Return ResourceManager.GetString("GainStr00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00018() As String
            Get
                Return ResourceManager.GetString("GainStr00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00019() As String
            Get
                Return ResourceManager.GetString("GainStr00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00020() As String
            Get
                Return ResourceManager.GetString("GainStr00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00021() As String
            Get
                Return ResourceManager.GetString("GainStr00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00022() As String
            Get
                Return ResourceManager.GetString("GainStr00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00023() As String
            Get
                Return ResourceManager.GetString("GainStr00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00024() As String
            Get
                Return ResourceManager.GetString("GainStr00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00025() As String
            Get
                Return ResourceManager.GetString("GainStr00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00026() As String
            Get
                Return ResourceManager.GetString("GainStr00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00027() As String
            Get
                Return ResourceManager.GetString("GainStr00027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00100() As String
            Get
                Return ResourceManager.GetString("GainStr00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00101() As String
            Get
                Return ResourceManager.GetString("GainStr00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00102() As String
            Get
                Return ResourceManager.GetString("GainStr00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00103() As String
            Get
                Return ResourceManager.GetString("GainStr00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00104() As String
            Get
                Return ResourceManager.GetString("GainStr00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00105() As String
            Get
                Return ResourceManager.GetString("GainStr00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00106() As String
            Get
                Return ResourceManager.GetString("GainStr00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00200() As String
            Get
                Return ResourceManager.GetString("GainStr00200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00201() As String
            Get
                Return ResourceManager.GetString("GainStr00201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00202() As String
            Get
                Return ResourceManager.GetString("GainStr00202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00203() As String
            Get
                Return ResourceManager.GetString("GainStr00203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00204() As String
            Get
                Return ResourceManager.GetString("GainStr00204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00205() As String
            Get
                Return ResourceManager.GetString("GainStr00205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00206() As String
            Get
                Return ResourceManager.GetString("GainStr00206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00207() As String
            Get
                Return ResourceManager.GetString("GainStr00207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00208() As String
            Get
                Return ResourceManager.GetString("GainStr00208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00209() As String
            Get
                Return ResourceManager.GetString("GainStr00209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00210() As String
            Get
                Return ResourceManager.GetString("GainStr00210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00211() As String
            Get
                Return ResourceManager.GetString("GainStr00211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00212() As String
            Get
                Return ResourceManager.GetString("GainStr00212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr00213() As String
            Get
                Return ResourceManager.GetString("GainStr00213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10000() As String
            Get
                Return ResourceManager.GetString("GainStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10001() As String
            Get
                Return ResourceManager.GetString("GainStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10002() As String
            Get
                Return ResourceManager.GetString("GainStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10003() As String
            Get
                Return ResourceManager.GetString("GainStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10004() As String
            Get
                Return ResourceManager.GetString("GainStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10005() As String
            Get
                Return ResourceManager.GetString("GainStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10006() As String
            Get
                Return ResourceManager.GetString("GainStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10007() As String
            Get
                Return ResourceManager.GetString("GainStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10008() As String
            Get
                Return ResourceManager.GetString("GainStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10009() As String
            Get
                Return ResourceManager.GetString("GainStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10010() As String
            Get
                Return ResourceManager.GetString("GainStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10011() As String
            Get
                Return ResourceManager.GetString("GainStr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10012() As String
            Get
                Return ResourceManager.GetString("GainStr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10013() As String
            Get
                Return ResourceManager.GetString("GainStr10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10014() As String
            Get
                Return ResourceManager.GetString("GainStr10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10015() As String
            Get
                Return ResourceManager.GetString("GainStr10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10016() As String
            Get
                Return ResourceManager.GetString("GainStr10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10017() As String
            Get
                Return ResourceManager.GetString("GainStr10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10018() As String
            Get
                Return ResourceManager.GetString("GainStr10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10019() As String
            Get
                Return ResourceManager.GetString("GainStr10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10020() As String
            Get
                Return ResourceManager.GetString("GainStr10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10021() As String
            Get
                Return ResourceManager.GetString("GainStr10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10022() As String
            Get
                Return ResourceManager.GetString("GainStr10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10023() As String
            Get
                Return ResourceManager.GetString("GainStr10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10024() As String
            Get
                Return ResourceManager.GetString("GainStr10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10025() As String
            Get
                Return ResourceManager.GetString("GainStr10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10026() As String
            Get
                Return ResourceManager.GetString("GainStr10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10027() As String
            Get
                Return ResourceManager.GetString("GainStr10027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10100() As String
            Get
                Return ResourceManager.GetString("GainStr10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10101() As String
            Get
                Return ResourceManager.GetString("GainStr10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10102() As String
            Get
                Return ResourceManager.GetString("GainStr10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10103() As String
            Get
                Return ResourceManager.GetString("GainStr10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10104() As String
            Get
                Return ResourceManager.GetString("GainStr10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10105() As String
            Get
                Return ResourceManager.GetString("GainStr10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10106() As String
            Get
                Return ResourceManager.GetString("GainStr10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10200() As String
            Get
                Return ResourceManager.GetString("GainStr10200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10201() As String
            Get
                Return ResourceManager.GetString("GainStr10201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10202() As String
            Get
                Return ResourceManager.GetString("GainStr10202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10203() As String
            Get
                Return ResourceManager.GetString("GainStr10203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10204() As String
            Get
                Return ResourceManager.GetString("GainStr10204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10205() As String
            Get
                Return ResourceManager.GetString("GainStr10205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10206() As String
            Get
                Return ResourceManager.GetString("GainStr10206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10207() As String
            Get
                Return ResourceManager.GetString("GainStr10207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10208() As String
            Get
                Return ResourceManager.GetString("GainStr10208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10209() As String
            Get
                Return ResourceManager.GetString("GainStr10209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10210() As String
            Get
                Return ResourceManager.GetString("GainStr10210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10211() As String
            Get
                Return ResourceManager.GetString("GainStr10211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10212() As String
            Get
                Return ResourceManager.GetString("GainStr10212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property GainStr10213() As String
            Get
                Return ResourceManager.GetString("GainStr10213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00000() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00001() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00002() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00003() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00004() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00005() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00006() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00007() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00008() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00009() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00010() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00011() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00012() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00013() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00014() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00015() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00016() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00016", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
