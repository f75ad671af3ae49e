Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property NameData02008() As String
            Get
                Return ResourceManager.GetString("NameData02008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02009() As String
            Get
                Return ResourceManager.GetString("NameData02009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0200A() As String
            Get
                Return ResourceManager.GetString("NameData0200A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0200B() As String
            Get
                Return ResourceManager.GetString("NameData0200B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0200C() As String
            Get
                Return ResourceManager.GetString("NameData0200C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0200D() As String
            Get
                Return ResourceManager.GetString("NameData0200D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0200E() As String
            Get
                Return ResourceManager.GetString("NameData0200E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0200F() As String
            Get
                Return ResourceManager.GetString("NameData0200F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02010() As String
            Get
                Return ResourceManager.GetString("NameData02010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02011() As String
            Get
                Return ResourceManager.GetString("NameData02011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02012() As String
            Get
                Return ResourceManager.GetString("NameData02012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02014() As String
            Get
                Return ResourceManager.GetString("NameData02014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02016() As String
            Get
                Return ResourceManager.GetString("NameData02016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02017() As String
            Get
                Return ResourceManager.GetString("NameData02017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02018() As String
            Get
                Return ResourceManager.GetString("NameData02018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02019() As String
            Get
                Return ResourceManager.GetString("NameData02019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0201A() As String
            Get
                Return ResourceManager.GetString("NameData0201A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0201B() As String
            Get
                Return ResourceManager.GetString("NameData0201B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0201C() As String
            Get
                Return ResourceManager.GetString("NameData0201C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0201D() As String
            Get
                Return ResourceManager.GetString("NameData0201D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0201E() As String
            Get
                Return ResourceManager.GetString("NameData0201E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0201F() As String
            Get
                Return ResourceManager.GetString("NameData0201F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02020() As String
            Get
                Return ResourceManager.GetString("NameData02020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02022() As String
            Get
                Return ResourceManager.GetString("NameData02022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02023() As String
            Get
                Return ResourceManager.GetString("NameData02023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02024() As String
            Get
                Return ResourceManager.GetString("NameData02024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02025() As String
            Get
                Return ResourceManager.GetString("NameData02025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02026() As String
            Get
                Return ResourceManager.GetString("NameData02026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02027() As String
            Get
                Return ResourceManager.GetString("NameData02027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02028() As String
            Get
                Return ResourceManager.GetString("NameData02028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02029() As String
            Get
                Return ResourceManager.GetString("NameData02029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0202A() As String
            Get
                Return ResourceManager.GetString("NameData0202A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0202B() As String
            Get
                Return ResourceManager.GetString("NameData0202B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0202C() As String
            Get
                Return ResourceManager.GetString("NameData0202C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0202D() As String
            Get
                Return ResourceManager.GetString("NameData0202D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0202E() As String
            Get
                Return ResourceManager.GetString("NameData0202E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0202F() As String
            Get
                Return ResourceManager.GetString("NameData0202F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02030() As String
            Get
                Return ResourceManager.GetString("NameData02030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02031() As String
            Get
                Return ResourceManager.GetString("NameData02031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02032() As String
            Get
                Return ResourceManager.GetString("NameData02032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02033() As String
            Get
                Return ResourceManager.GetString("NameData02033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02034() As String
            Get
                Return ResourceManager.GetString("NameData02034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02035() As String
            Get
                Return ResourceManager.GetString("NameData02035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02036() As String
            Get
                Return ResourceManager.GetString("NameData02036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02037() As String
            Get
                Return ResourceManager.GetString("NameData02037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02038() As String
            Get
                Return ResourceManager.GetString("NameData02038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02039() As String
            Get
                Return ResourceManager.GetString("NameData02039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0203A() As String
            Get
                Return ResourceManager.GetString("NameData0203A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0203B() As String
            Get
                Return ResourceManager.GetString("NameData0203B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0203C() As String
            Get
                Return ResourceManager.GetString("NameData0203C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0203D() As String
            Get
                Return ResourceManager.GetString("NameData0203D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0203E() As String
            Get
                Return ResourceManager.GetString("NameData0203E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02400() As String
            Get
                Return ResourceManager.GetString("NameData02400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02401() As String
            Get
                Return ResourceManager.GetString("NameData02401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02402() As String
            Get
                Return ResourceManager.GetString("NameData02402", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02403() As String
            Get
                Return ResourceManager.GetString("NameData02403", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02404() As String
            Get
                Return ResourceManager.GetString("NameData02404", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02405() As String
            Get
                Return ResourceManager.GetString("NameData02405", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02406() As String
            Get
                Return ResourceManager.GetString("NameData02406", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03000() As String
            Get
                Return ResourceManager.GetString("NameData03000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03002() As String
            Get
                Return ResourceManager.GetString("NameData03002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03004() As String
            Get
                Return ResourceManager.GetString("NameData03004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03006() As String
            Get
                Return ResourceManager.GetString("NameData03006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03008() As String
            Get
                Return ResourceManager.GetString("NameData03008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0300A() As String
            Get
                Return ResourceManager.GetString("NameData0300A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0300C() As String
            Get
                Return ResourceManager.GetString("NameData0300C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0300E() As String
            Get
                Return ResourceManager.GetString("NameData0300E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03010() As String
            Get
                Return ResourceManager.GetString("NameData03010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03012() As String
            Get
                Return ResourceManager.GetString("NameData03012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03014() As String
            Get
                Return ResourceManager.GetString("NameData03014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03016() As String
            Get
                Return ResourceManager.GetString("NameData03016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03018() As String
            Get
                Return ResourceManager.GetString("NameData03018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0301A() As String
            Get
                Return ResourceManager.GetString("NameData0301A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0301C() As String
            Get
                Return ResourceManager.GetString("NameData0301C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0301E() As String
            Get
                Return ResourceManager.GetString("NameData0301E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0301F() As String
            Get
                Return ResourceManager.GetString("NameData0301F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03020() As String
            Get
                Return ResourceManager.GetString("NameData03020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03021() As String
            Get
                Return ResourceManager.GetString("NameData03021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03022() As String
            Get
                Return ResourceManager.GetString("NameData03022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03023() As String
            Get
                Return ResourceManager.GetString("NameData03023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03024() As String
            Get
                Return ResourceManager.GetString("NameData03024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03025() As String
            Get
                Return ResourceManager.GetString("NameData03025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03026() As String
            Get
                Return ResourceManager.GetString("NameData03026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03027() As String
            Get
                Return ResourceManager.GetString("NameData03027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03028() As String
            Get
                Return ResourceManager.GetString("NameData03028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData03029() As String
            Get
                Return ResourceManager.GetString("NameData03029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0302A() As String
            Get
                Return ResourceManager.GetString("NameData0302A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04000() As String
            Get
                Return ResourceManager.GetString("NameData04000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04002() As String
            Get
                Return ResourceManager.GetString("NameData04002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04004() As String
            Get
                Return ResourceManager.GetString("NameData04004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04006() As String
            Get
                Return ResourceManager.GetString("NameData04006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04008() As String
            Get
                Return ResourceManager.GetString("NameData04008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0400A() As String
            Get
                Return ResourceManager.GetString("NameData0400A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0400C() As String
            Get
                Return ResourceManager.GetString("NameData0400C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0400E() As String
            Get
                Return ResourceManager.GetString("NameData0400E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04010() As String
            Get
                Return ResourceManager.GetString("NameData04010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04012() As String
            Get
                Return ResourceManager.GetString("NameData04012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04014() As String
            Get
                Return ResourceManager.GetString("NameData04014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04016() As String
            Get
                Return ResourceManager.GetString("NameData04016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04018() As String
            Get
                Return ResourceManager.GetString("NameData04018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0401A() As String
            Get
                Return ResourceManager.GetString("NameData0401A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0401C() As String
            Get
                Return ResourceManager.GetString("NameData0401C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0401E() As String
            Get
                Return ResourceManager.GetString("NameData0401E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04020() As String
            Get
                Return ResourceManager.GetString("NameData04020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04022() As String
            Get
                Return ResourceManager.GetString("NameData04022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04024() As String
            Get
                Return ResourceManager.GetString("NameData04024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04026() As String
            Get
                Return ResourceManager.GetString("NameData04026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04028() As String
            Get
                Return ResourceManager.GetString("NameData04028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04040() As String
            Get
                Return ResourceManager.GetString("NameData04040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04042() As String
            Get
                Return ResourceManager.GetString("NameData04042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04044() As String
            Get
                Return ResourceManager.GetString("NameData04044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04046() As String
            Get
                Return ResourceManager.GetString("NameData04046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04048() As String
            Get
                Return ResourceManager.GetString("NameData04048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0404A() As String
            Get
                Return ResourceManager.GetString("NameData0404A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0404C() As String
            Get
                Return ResourceManager.GetString("NameData0404C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0404E() As String
            Get
                Return ResourceManager.GetString("NameData0404E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04050() As String
            Get
                Return ResourceManager.GetString("NameData04050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04052() As String
            Get
                Return ResourceManager.GetString("NameData04052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04054() As String
            Get
                Return ResourceManager.GetString("NameData04054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04056() As String
            Get
                Return ResourceManager.GetString("NameData04056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04058() As String
            Get
                Return ResourceManager.GetString("NameData04058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0405A() As String
            Get
                Return ResourceManager.GetString("NameData0405A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0405C() As String
            Get
                Return ResourceManager.GetString("NameData0405C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0405E() As String
            Get
                Return ResourceManager.GetString("NameData0405E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04060() As String
            Get
                Return ResourceManager.GetString("NameData04060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04062() As String
            Get
                Return ResourceManager.GetString("NameData04062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04064() As String
            Get
                Return ResourceManager.GetString("NameData04064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04066() As String
            Get
                Return ResourceManager.GetString("NameData04066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04068() As String
            Get
                Return ResourceManager.GetString("NameData04068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0406A() As String
            Get
                Return ResourceManager.GetString("NameData0406A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0406C() As String
            Get
                Return ResourceManager.GetString("NameData0406C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0406E() As String
            Get
                Return ResourceManager.GetString("NameData0406E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04070() As String
            Get
                Return ResourceManager.GetString("NameData04070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04072() As String
            Get
                Return ResourceManager.GetString("NameData04072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04074() As String
            Get
                Return ResourceManager.GetString("NameData04074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04076() As String
            Get
                Return ResourceManager.GetString("NameData04076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04100() As String
            Get
                Return ResourceManager.GetString("NameData04100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04102() As String
            Get
                Return ResourceManager.GetString("NameData04102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04104() As String
            Get
                Return ResourceManager.GetString("NameData04104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04106() As String
            Get
                Return ResourceManager.GetString("NameData04106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04108() As String
            Get
                Return ResourceManager.GetString("NameData04108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0410A() As String
            Get
                Return ResourceManager.GetString("NameData0410A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0410C() As String
            Get
                Return ResourceManager.GetString("NameData0410C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0410E() As String
            Get
                Return ResourceManager.GetString("NameData0410E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04110() As String
            Get
                Return ResourceManager.GetString("NameData04110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04112() As String
            Get
                Return ResourceManager.GetString("NameData04112", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04114() As String
            Get
                Return ResourceManager.GetString("NameData04114", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04116() As String
            Get
                Return ResourceManager.GetString("NameData04116", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04118() As String
            Get
                Return ResourceManager.GetString("NameData04118", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0411A() As String
            Get
                Return ResourceManager.GetString("NameData0411A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0411C() As String
            Get
                Return ResourceManager.GetString("NameData0411C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0411E() As String
            Get
                Return ResourceManager.GetString("NameData0411E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04120() As String
            Get
                Return ResourceManager.GetString("NameData04120", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04122() As String
            Get
                Return ResourceManager.GetString("NameData04122", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04124() As String
            Get
                Return ResourceManager.GetString("NameData04124", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04126() As String
            Get
                Return ResourceManager.GetString("NameData04126", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04128() As String
            Get
                Return ResourceManager.GetString("NameData04128", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0412A() As String
            Get
                Return ResourceManager.GetString("NameData0412A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04140() As String
            Get
                Return ResourceManager.GetString("NameData04140", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04142() As String
            Get
                Return ResourceManager.GetString("NameData04142", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04144() As String
            Get
                Return ResourceManager.GetString("NameData04144", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04146() As String
            Get
                Return ResourceManager.GetString("NameData04146", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04148() As String
            Get
                Return ResourceManager.GetString("NameData04148", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0414A() As String
            Get
                Return ResourceManager.GetString("NameData0414A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0414C() As String
            Get
                Return ResourceManager.GetString("NameData0414C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0414E() As String
            Get
                Return ResourceManager.GetString("NameData0414E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04150() As String
            Get
                Return ResourceManager.GetString("NameData04150", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04152() As String
            Get
                Return ResourceManager.GetString("NameData04152", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04154() As String
            Get
                Return ResourceManager.GetString("NameData04154", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04156() As String
            Get
                Return ResourceManager.GetString("NameData04156", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04158() As String
            Get
                Return ResourceManager.GetString("NameData04158", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0415A() As String
            Get
                Return ResourceManager.GetString("NameData0415A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0415C() As String
            Get
                Return ResourceManager.GetString("NameData0415C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0415E() As String
            Get
                Return ResourceManager.GetString("NameData0415E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04160() As String
            Get
                Return ResourceManager.GetString("NameData04160", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04162() As String
            Get
                Return ResourceManager.GetString("NameData04162", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C0() As String
            Get
                Return ResourceManager.GetString("NameData041C0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C1() As String
            Get
                Return ResourceManager.GetString("NameData041C1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C2() As String
            Get
                Return ResourceManager.GetString("NameData041C2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C3() As String
            Get
                Return ResourceManager.GetString("NameData041C3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C4() As String
            Get
                Return ResourceManager.GetString("NameData041C4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C5() As String
            Get
                Return ResourceManager.GetString("NameData041C5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C6() As String
            Get
                Return ResourceManager.GetString("NameData041C6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C7() As String
            Get
                Return ResourceManager.GetString("NameData041C7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C8() As String
            Get
                Return ResourceManager.GetString("NameData041C8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041C9() As String
            Get
                Return ResourceManager.GetString("NameData041C9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041CA() As String
            Get
                Return ResourceManager.GetString("NameData041CA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041CB() As String
            Get
                Return ResourceManager.GetString("NameData041CB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041CC() As String
            Get
                Return ResourceManager.GetString("NameData041CC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041CD() As String
            Get
                Return ResourceManager.GetString("NameData041CD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041CE() As String
            Get
                Return ResourceManager.GetString("NameData041CE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041CF() As String
            Get
                Return ResourceManager.GetString("NameData041CF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D0() As String
            Get
                Return ResourceManager.GetString("NameData041D0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D1() As String
            Get
                Return ResourceManager.GetString("NameData041D1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D2() As String
            Get
                Return ResourceManager.GetString("NameData041D2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D3() As String
            Get
                Return ResourceManager.GetString("NameData041D3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D4() As String
            Get
                Return ResourceManager.GetString("NameData041D4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D5() As String
            Get
                Return ResourceManager.GetString("NameData041D5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D6() As String
            Get
                Return ResourceManager.GetString("NameData041D6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D7() As String
            Get
                Return ResourceManager.GetString("NameData041D7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D8() As String
            Get
                Return ResourceManager.GetString("NameData041D8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041D9() As String
            Get
                Return ResourceManager.GetString("NameData041D9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041DA() As String
            Get
                Return ResourceManager.GetString("NameData041DA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041DB() As String
            Get
                Return ResourceManager.GetString("NameData041DB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041DC() As String
            Get
                Return ResourceManager.GetString("NameData041DC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041DD() As String
            Get
                Return ResourceManager.GetString("NameData041DD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041DE() As String
            Get
                Return ResourceManager.GetString("NameData041DE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041DF() As String
            Get
                Return ResourceManager.GetString("NameData041DF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E0() As String
            Get
                Return ResourceManager.GetString("NameData041E0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E1() As String
            Get
                Return ResourceManager.GetString("NameData041E1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E2() As String
            Get
                Return ResourceManager.GetString("NameData041E2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E3() As String
            Get
                Return ResourceManager.GetString("NameData041E3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E4() As String
            Get
                Return ResourceManager.GetString("NameData041E4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E5() As String
            Get
                Return ResourceManager.GetString("NameData041E5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E6() As String
            Get
                Return ResourceManager.GetString("NameData041E6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData041E7() As String
            Get
                Return ResourceManager.GetString("NameData041E7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04200() As String
            Get
                Return ResourceManager.GetString("NameData04200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04202() As String
            Get
                Return ResourceManager.GetString("NameData04202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04204() As String
            Get
                Return ResourceManager.GetString("NameData04204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04206() As String
            Get
                Return ResourceManager.GetString("NameData04206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04208() As String
            Get
                Return ResourceManager.GetString("NameData04208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0420A() As String
            Get
                Return ResourceManager.GetString("NameData0420A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0420C() As String
            Get
                Return ResourceManager.GetString("NameData0420C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04300() As String
            Get
                Return ResourceManager.GetString("NameData04300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04800() As String
            Get
                Return ResourceManager.GetString("NameData04800", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04802() As String
            Get
                Return ResourceManager.GetString("NameData04802", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04804() As String
            Get
                Return ResourceManager.GetString("NameData04804", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04806() As String
            Get
                Return ResourceManager.GetString("NameData04806", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04808() As String
            Get
                Return ResourceManager.GetString("NameData04808", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0480A() As String
            Get
                Return ResourceManager.GetString("NameData0480A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0480C() As String
            Get
                Return ResourceManager.GetString("NameData0480C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0480E() As String
            Get
                Return ResourceManager.GetString("NameData0480E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04810() As String
            Get
                Return ResourceManager.GetString("NameData04810", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04812() As String
            Get
                Return ResourceManager.GetString("NameData04812", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04814() As String
            Get
                Return ResourceManager.GetString("NameData04814", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04816() As String
            Get
                Return ResourceManager.GetString("NameData04816", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04818() As String
            Get
                Return ResourceManager.GetString("NameData04818", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0481A() As String
            Get
                Return ResourceManager.GetString("NameData0481A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0481C() As String
            Get
                Return ResourceManager.GetString("NameData0481C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0481E() As String
            Get
                Return ResourceManager.GetString("NameData0481E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04820() As String
            Get
                Return ResourceManager.GetString("NameData04820", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04822() As String
            Get
                Return ResourceManager.GetString("NameData04822", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04824() As String
            Get
                Return ResourceManager.GetString("NameData04824", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04826() As String
            Get
                Return ResourceManager.GetString("NameData04826", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04828() As String
            Get
                Return ResourceManager.GetString("NameData04828", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0482A() As String
            Get
                Return ResourceManager.GetString("NameData0482A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0482C() As String
            Get
                Return ResourceManager.GetString("NameData0482C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0482E() As String
            Get
                Return ResourceManager.GetString("NameData0482E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04830() As String
            Get
                Return ResourceManager.GetString("NameData04830", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04832() As String
            Get
                Return ResourceManager.GetString("NameData04832", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04834() As String
            Get
                Return ResourceManager.GetString("NameData04834", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04836() As String
            Get
                Return ResourceManager.GetString("NameData04836", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04838() As String
            Get
                Return ResourceManager.GetString("NameData04838", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0483A() As String
            Get
                Return ResourceManager.GetString("NameData0483A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0483C() As String
            Get
                Return ResourceManager.GetString("NameData0483C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0483E() As String
            Get
                Return ResourceManager.GetString("NameData0483E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04840() As String
            Get
                Return ResourceManager.GetString("NameData04840", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04842() As String
            Get
                Return ResourceManager.GetString("NameData04842", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04844() As String
            Get
                Return ResourceManager.GetString("NameData04844", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04846() As String
            Get
                Return ResourceManager.GetString("NameData04846", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData04848() As String
            Get
                Return ResourceManager.GetString("NameData04848", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0484A() As String
            Get
                Return ResourceManager.GetString("NameData0484A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0484C() As String
            Get
                Return ResourceManager.GetString("NameData0484C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0484E() As String
            Get
                Return ResourceManager.GetString("NameData0484E", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
