Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property FuncIN19066() As String
            Get
                Return ResourceManager.GetString("FuncIN19066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19067() As String
            Get
                Return ResourceManager.GetString("FuncIN19067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19068() As String
            Get
                Return ResourceManager.GetString("FuncIN19068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19069() As String
            Get
                Return ResourceManager.GetString("FuncIN19069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19070() As String
            Get
                Return ResourceManager.GetString("FuncIN19070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19071() As String
            Get
                Return ResourceManager.GetString("FuncIN19071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19072() As String
            Get
                Return ResourceManager.GetString("FuncIN19072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19073() As String
            Get
                Return ResourceManager.GetString("FuncIN19073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19074() As String
            Get
                Return ResourceManager.GetString("FuncIN19074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19075() As String
            Get
                Return ResourceManager.GetString("FuncIN19075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19076() As String
            Get
                Return ResourceManager.GetString("FuncIN19076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19077() As String
            Get
                Return ResourceManager.GetString("FuncIN19077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19078() As String
            Get
                Return ResourceManager.GetString("FuncIN19078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19079() As String
            Get
                Return ResourceManager.GetString("FuncIN19079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19080() As String
            Get
                Return ResourceManager.GetString("FuncIN19080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19081() As String
            Get
                Return ResourceManager.GetString("FuncIN19081", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19082() As String
            Get
                Return ResourceManager.GetString("FuncIN19082", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19083() As String
            Get
                Return ResourceManager.GetString("FuncIN19083", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19084() As String
            Get
                Return ResourceManager.GetString("FuncIN19084", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19085() As String
            Get
                Return ResourceManager.GetString("FuncIN19085", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19086() As String
            Get
                Return ResourceManager.GetString("FuncIN19086", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19087() As String
            Get
                Return ResourceManager.GetString("FuncIN19087", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19088() As String
            Get
                Return ResourceManager.GetString("FuncIN19088", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19089() As String
            Get
                Return ResourceManager.GetString("FuncIN19089", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19090() As String
            Get
                Return ResourceManager.GetString("FuncIN19090", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19091() As String
            Get
                Return ResourceManager.GetString("FuncIN19091", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19092() As String
            Get
                Return ResourceManager.GetString("FuncIN19092", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19093() As String
            Get
                Return ResourceManager.GetString("FuncIN19093", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19094() As String
            Get
                Return ResourceManager.GetString("FuncIN19094", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19095() As String
            Get
                Return ResourceManager.GetString("FuncIN19095", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19096() As String
            Get
                Return ResourceManager.GetString("FuncIN19096", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19097() As String
            Get
                Return ResourceManager.GetString("FuncIN19097", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19098() As String
            Get
                Return ResourceManager.GetString("FuncIN19098", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19099() As String
            Get
                Return ResourceManager.GetString("FuncIN19099", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19100() As String
            Get
                Return ResourceManager.GetString("FuncIN19100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19101() As String
            Get
                Return ResourceManager.GetString("FuncIN19101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19102() As String
            Get
                Return ResourceManager.GetString("FuncIN19102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19103() As String
            Get
                Return ResourceManager.GetString("FuncIN19103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19104() As String
            Get
                Return ResourceManager.GetString("FuncIN19104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19105() As String
            Get
                Return ResourceManager.GetString("FuncIN19105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19106() As String
            Get
                Return ResourceManager.GetString("FuncIN19106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19107() As String
            Get
                Return ResourceManager.GetString("FuncIN19107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19108() As String
            Get
                Return ResourceManager.GetString("FuncIN19108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19109() As String
            Get
                Return ResourceManager.GetString("FuncIN19109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19110() As String
            Get
                Return ResourceManager.GetString("FuncIN19110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN19111() As String
            Get
                Return ResourceManager.GetString("FuncIN19111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00000() As String
            Get
                Return ResourceManager.GetString("FuncOUT00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00001() As String
            Get
                Return ResourceManager.GetString("FuncOUT00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00002() As String
            Get
                Return ResourceManager.GetString("FuncOUT00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00003() As String
            Get
                Return ResourceManager.GetString("FuncOUT00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00004() As String
            Get
                Return ResourceManager.GetString("FuncOUT00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00005() As String
            Get
                Return ResourceManager.GetString("FuncOUT00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00006() As String
            Get
                Return ResourceManager.GetString("FuncOUT00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00007() As String
            Get
                Return ResourceManager.GetString("FuncOUT00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00008() As String
            Get
                Return ResourceManager.GetString("FuncOUT00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00009() As String
            Get
                Return ResourceManager.GetString("FuncOUT00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00010() As String
            Get
                Return ResourceManager.GetString("FuncOUT00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00011() As String
            Get
                Return ResourceManager.GetString("FuncOUT00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00012() As String
            Get
                Return ResourceManager.GetString("FuncOUT00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00013() As String
            Get
                Return ResourceManager.GetString("FuncOUT00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00014() As String
            Get
                Return ResourceManager.GetString("FuncOUT00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00015() As String
            Get
                Return ResourceManager.GetString("FuncOUT00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00016() As String
            Get
                Return ResourceManager.GetString("FuncOUT00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00017() As String
            Get
                Return ResourceManager.GetString("FuncOUT00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00018() As String
            Get
                Return ResourceManager.GetString("FuncOUT00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00019() As String
            Get
                Return ResourceManager.GetString("FuncOUT00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00020() As String
            Get
                Return ResourceManager.GetString("FuncOUT00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00021() As String
            Get
                Return ResourceManager.GetString("FuncOUT00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00022() As String
            Get
                Return ResourceManager.GetString("FuncOUT00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00023() As String
            Get
                Return ResourceManager.GetString("FuncOUT00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00024() As String
            Get
                Return ResourceManager.GetString("FuncOUT00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00025() As String
            Get
                Return ResourceManager.GetString("FuncOUT00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00026() As String
            Get
                Return ResourceManager.GetString("FuncOUT00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00027() As String
            Get
                Return ResourceManager.GetString("FuncOUT00027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00028() As String
            Get
                Return ResourceManager.GetString("FuncOUT00028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00029() As String
            Get
                Return ResourceManager.GetString("FuncOUT00029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00030() As String
            Get
                Return ResourceManager.GetString("FuncOUT00030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00031() As String
            Get
                Return ResourceManager.GetString("FuncOUT00031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00032() As String
            Get
                Return ResourceManager.GetString("FuncOUT00032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00033() As String
            Get
                Return ResourceManager.GetString("FuncOUT00033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00034() As String
            Get
                Return ResourceManager.GetString("FuncOUT00034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00035() As String
            Get
                Return ResourceManager.GetString("FuncOUT00035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00036() As String
            Get
                Return ResourceManager.GetString("FuncOUT00036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00037() As String
            Get
                Return ResourceManager.GetString("FuncOUT00037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00038() As String
            Get
                Return ResourceManager.GetString("FuncOUT00038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00039() As String
            Get
                Return ResourceManager.GetString("FuncOUT00039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00040() As String
            Get
                Return ResourceManager.GetString("FuncOUT00040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00041() As String
            Get
                Return ResourceManager.GetString("FuncOUT00041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00042() As String
            Get
                Return ResourceManager.GetString("FuncOUT00042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00043() As String
            Get
                Return ResourceManager.GetString("FuncOUT00043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00044() As String
            Get
                Return ResourceManager.GetString("FuncOUT00044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00045() As String
            Get
                Return ResourceManager.GetString("FuncOUT00045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00046() As String
            Get
                Return ResourceManager.GetString("FuncOUT00046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00047() As String
            Get
                Return ResourceManager.GetString("FuncOUT00047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00048() As String
            Get
                Return ResourceManager.GetString("FuncOUT00048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00049() As String
            Get
                Return ResourceManager.GetString("FuncOUT00049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00050() As String
            Get
                Return ResourceManager.GetString("FuncOUT00050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00051() As String
            Get
                Return ResourceManager.GetString("FuncOUT00051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00052() As String
            Get
                Return ResourceManager.GetString("FuncOUT00052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00053() As String
            Get
                Return ResourceManager.GetString("FuncOUT00053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00054() As String
            Get
                Return ResourceManager.GetString("FuncOUT00054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00055() As String
            Get
                Return ResourceManager.GetString("FuncOUT00055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00056() As String
            Get
                Return ResourceManager.GetString("FuncOUT00056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00057() As String
            Get
                Return ResourceManager.GetString("FuncOUT00057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00058() As String
            Get
                Return ResourceManager.GetString("FuncOUT00058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00059() As String
            Get
                Return ResourceManager.GetString("FuncOUT00059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00060() As String
            Get
                Return ResourceManager.GetString("FuncOUT00060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00061() As String
            Get
                Return ResourceManager.GetString("FuncOUT00061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00062() As String
            Get
                Return ResourceManager.GetString("FuncOUT00062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00063() As String
            Get
                Return ResourceManager.GetString("FuncOUT00063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00064() As String
            Get
                Return ResourceManager.GetString("FuncOUT00064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00065() As String
            Get
                Return ResourceManager.GetString("FuncOUT00065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00066() As String
            Get
                Return ResourceManager.GetString("FuncOUT00066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00067() As String
            Get
                Return ResourceManager.GetString("FuncOUT00067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00068() As String
            Get
                Return ResourceManager.GetString("FuncOUT00068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00069() As String
            Get
                Return ResourceManager.GetString("FuncOUT00069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00070() As String
            Get
                Return ResourceManager.GetString("FuncOUT00070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00071() As String
            Get
                Return ResourceManager.GetString("FuncOUT00071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00072() As String
            Get
                Return ResourceManager.GetString("FuncOUT00072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00073() As String
            Get
                Return ResourceManager.GetString("FuncOUT00073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00074() As String
            Get
                Return ResourceManager.GetString("FuncOUT00074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00075() As String
            Get
                Return ResourceManager.GetString("FuncOUT00075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00076() As String
            Get
                Return ResourceManager.GetString("FuncOUT00076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00077() As String
            Get
                Return ResourceManager.GetString("FuncOUT00077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00078() As String
            Get
                Return ResourceManager.GetString("FuncOUT00078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT00079() As String
            Get
                Return ResourceManager.GetString("FuncOUT00079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09000() As String
            Get
                Return ResourceManager.GetString("FuncOUT09000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09001() As String
            Get
                Return ResourceManager.GetString("FuncOUT09001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09002() As String
            Get
                Return ResourceManager.GetString("FuncOUT09002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09003() As String
            Get
                Return ResourceManager.GetString("FuncOUT09003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09004() As String
            Get
                Return ResourceManager.GetString("FuncOUT09004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09005() As String
            Get
                Return ResourceManager.GetString("FuncOUT09005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09006() As String
            Get
                Return ResourceManager.GetString("FuncOUT09006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09007() As String
            Get
                Return ResourceManager.GetString("FuncOUT09007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09008() As String
            Get
                Return ResourceManager.GetString("FuncOUT09008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09009() As String
            Get
                Return ResourceManager.GetString("FuncOUT09009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09010() As String
            Get
                Return ResourceManager.GetString("FuncOUT09010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09011() As String
            Get
                Return ResourceManager.GetString("FuncOUT09011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09012() As String
            Get
                Return ResourceManager.GetString("FuncOUT09012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09013() As String
            Get
                Return ResourceManager.GetString("FuncOUT09013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09014() As String
            Get
                Return ResourceManager.GetString("FuncOUT09014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09015() As String
            Get
                Return ResourceManager.GetString("FuncOUT09015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09016() As String
            Get
                Return ResourceManager.GetString("FuncOUT09016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09017() As String
            Get
                Return ResourceManager.GetString("FuncOUT09017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09018() As String
            Get
                Return ResourceManager.GetString("FuncOUT09018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09019() As String
            Get
                Return ResourceManager.GetString("FuncOUT09019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09020() As String
            Get
                Return ResourceManager.GetString("FuncOUT09020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09021() As String
            Get
                Return ResourceManager.GetString("FuncOUT09021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09022() As String
            Get
                Return ResourceManager.GetString("FuncOUT09022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09023() As String
            Get
                Return ResourceManager.GetString("FuncOUT09023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09024() As String
            Get
                Return ResourceManager.GetString("FuncOUT09024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09025() As String
            Get
                Return ResourceManager.GetString("FuncOUT09025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09026() As String
            Get
                Return ResourceManager.GetString("FuncOUT09026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09027() As String
            Get
                Return ResourceManager.GetString("FuncOUT09027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09028() As String
            Get
                Return ResourceManager.GetString("FuncOUT09028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09029() As String
            Get
                Return ResourceManager.GetString("FuncOUT09029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09030() As String
            Get
                Return ResourceManager.GetString("FuncOUT09030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09031() As String
            Get
                Return ResourceManager.GetString("FuncOUT09031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09032() As String
            Get
                Return ResourceManager.GetString("FuncOUT09032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09033() As String
            Get
                Return ResourceManager.GetString("FuncOUT09033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09034() As String
            Get
                Return ResourceManager.GetString("FuncOUT09034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09035() As String
            Get
                Return ResourceManager.GetString("FuncOUT09035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09036() As String
            Get
                Return ResourceManager.GetString("FuncOUT09036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09037() As String
            Get
                Return ResourceManager.GetString("FuncOUT09037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09038() As String
            Get
                Return ResourceManager.GetString("FuncOUT09038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09039() As String
            Get
                Return ResourceManager.GetString("FuncOUT09039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09040() As String
            Get
                Return ResourceManager.GetString("FuncOUT09040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09041() As String
            Get
                Return ResourceManager.GetString("FuncOUT09041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09042() As String
            Get
                Return ResourceManager.GetString("FuncOUT09042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09043() As String
            Get
                Return ResourceManager.GetString("FuncOUT09043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09044() As String
            Get
                Return ResourceManager.GetString("FuncOUT09044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09045() As String
            Get
                Return ResourceManager.GetString("FuncOUT09045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09046() As String
            Get
                Return ResourceManager.GetString("FuncOUT09046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09047() As String
            Get
                Return ResourceManager.GetString("FuncOUT09047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09048() As String
            Get
                Return ResourceManager.GetString("FuncOUT09048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09049() As String
            Get
                Return ResourceManager.GetString("FuncOUT09049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09050() As String
            Get
                Return ResourceManager.GetString("FuncOUT09050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09051() As String
            Get
                Return ResourceManager.GetString("FuncOUT09051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09052() As String
            Get
                Return ResourceManager.GetString("FuncOUT09052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09053() As String
            Get
                Return ResourceManager.GetString("FuncOUT09053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09054() As String
            Get
                Return ResourceManager.GetString("FuncOUT09054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09055() As String
            Get
                Return ResourceManager.GetString("FuncOUT09055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09056() As String
            Get
                Return ResourceManager.GetString("FuncOUT09056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09057() As String
            Get
                Return ResourceManager.GetString("FuncOUT09057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09058() As String
            Get
                Return ResourceManager.GetString("FuncOUT09058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09059() As String
            Get
                Return ResourceManager.GetString("FuncOUT09059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09060() As String
            Get
                Return ResourceManager.GetString("FuncOUT09060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09061() As String
            Get
                Return ResourceManager.GetString("FuncOUT09061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09062() As String
            Get
                Return ResourceManager.GetString("FuncOUT09062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09063() As String
            Get
                Return ResourceManager.GetString("FuncOUT09063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09064() As String
            Get
                Return ResourceManager.GetString("FuncOUT09064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09065() As String
            Get
                Return ResourceManager.GetString("FuncOUT09065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09066() As String
            Get
                Return ResourceManager.GetString("FuncOUT09066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09067() As String
            Get
                Return ResourceManager.GetString("FuncOUT09067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09068() As String
            Get
                Return ResourceManager.GetString("FuncOUT09068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09069() As String
            Get
                Return ResourceManager.GetString("FuncOUT09069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09070() As String
            Get
                Return ResourceManager.GetString("FuncOUT09070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09071() As String
            Get
                Return ResourceManager.GetString("FuncOUT09071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09072() As String
            Get
                Return ResourceManager.GetString("FuncOUT09072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09073() As String
            Get
                Return ResourceManager.GetString("FuncOUT09073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09074() As String
            Get
                Return ResourceManager.GetString("FuncOUT09074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09075() As String
            Get
                Return ResourceManager.GetString("FuncOUT09075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09076() As String
            Get
                Return ResourceManager.GetString("FuncOUT09076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09077() As String
            Get
                Return ResourceManager.GetString("FuncOUT09077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09078() As String
            Get
                Return ResourceManager.GetString("FuncOUT09078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT09079() As String
            Get
                Return ResourceManager.GetString("FuncOUT09079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10000() As String
            Get
                Return ResourceManager.GetString("FuncOUT10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10001() As String
            Get
                Return ResourceManager.GetString("FuncOUT10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10002() As String
            Get
                Return ResourceManager.GetString("FuncOUT10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10003() As String
            Get
                Return ResourceManager.GetString("FuncOUT10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10004() As String
            Get
                Return ResourceManager.GetString("FuncOUT10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10005() As String
            Get
                Return ResourceManager.GetString("FuncOUT10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10006() As String
            Get
                Return ResourceManager.GetString("FuncOUT10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10007() As String
            Get
                Return ResourceManager.GetString("FuncOUT10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10008() As String
            Get
                Return ResourceManager.GetString("FuncOUT10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10009() As String
            Get
                Return ResourceManager.GetString("FuncOUT10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10010() As String
            Get
                Return ResourceManager.GetString("FuncOUT10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10011() As String
            Get
                Return ResourceManager.GetString("FuncOUT10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10012() As String
            Get
                Return ResourceManager.GetString("FuncOUT10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10013() As String
            Get
                Return ResourceManager.GetString("FuncOUT10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10014() As String
            Get
                Return ResourceManager.GetString("FuncOUT10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10015() As String
            Get
                Return ResourceManager.GetString("FuncOUT10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10016() As String
            Get
                Return ResourceManager.GetString("FuncOUT10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10017() As String
            Get
                Return ResourceManager.GetString("FuncOUT10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10018() As String
            Get
                Return ResourceManager.GetString("FuncOUT10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10019() As String
            Get
                Return ResourceManager.GetString("FuncOUT10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10020() As String
            Get
                Return ResourceManager.GetString("FuncOUT10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10021() As String
            Get
                Return ResourceManager.GetString("FuncOUT10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10022() As String
            Get
                Return ResourceManager.GetString("FuncOUT10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10023() As String
            Get
                Return ResourceManager.GetString("FuncOUT10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10024() As String
            Get
                Return ResourceManager.GetString("FuncOUT10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10025() As String
            Get
                Return ResourceManager.GetString("FuncOUT10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10026() As String
            Get
                Return ResourceManager.GetString("FuncOUT10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10027() As String
            Get
                Return ResourceManager.GetString("FuncOUT10027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10028() As String
            Get
                Return ResourceManager.GetString("FuncOUT10028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10029() As String
            Get
                Return ResourceManager.GetString("FuncOUT10029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10030() As String
            Get
                Return ResourceManager.GetString("FuncOUT10030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10031() As String
            Get
                Return ResourceManager.GetString("FuncOUT10031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncOUT10032() As String
            Get
                Return ResourceManager.GetString("FuncOUT10032", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
