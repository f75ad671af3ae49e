Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property NameData05000() As String
            Get
                Return ResourceManager.GetString("NameData05000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05002() As String
            Get
                Return ResourceManager.GetString("NameData05002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05003() As String
            Get
                Return ResourceManager.GetString("NameData05003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05004() As String
            Get
                Return ResourceManager.GetString("NameData05004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05005() As String
            Get
                Return ResourceManager.GetString("NameData05005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05006() As String
            Get
                Return ResourceManager.GetString("NameData05006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05007() As String
            Get
                Return ResourceManager.GetString("NameData05007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05008() As String
            Get
                Return ResourceManager.GetString("NameData05008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData05009() As String
            Get
                Return ResourceManager.GetString("NameData05009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0500A() As String
            Get
                Return ResourceManager.GetString("NameData0500A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0500B() As String
            Get
                Return ResourceManager.GetString("NameData0500B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0500C() As String
            Get
                Return ResourceManager.GetString("NameData0500C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0500D() As String
            Get
                Return ResourceManager.GetString("NameData0500D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0500E() As String
            Get
                Return ResourceManager.GetString("NameData0500E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07000() As String
            Get
                Return ResourceManager.GetString("NameData07000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07001() As String
            Get
                Return ResourceManager.GetString("NameData07001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07002() As String
            Get
                Return ResourceManager.GetString("NameData07002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07003() As String
            Get
                Return ResourceManager.GetString("NameData07003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07004() As String
            Get
                Return ResourceManager.GetString("NameData07004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07005() As String
            Get
                Return ResourceManager.GetString("NameData07005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07006() As String
            Get
                Return ResourceManager.GetString("NameData07006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07007() As String
            Get
                Return ResourceManager.GetString("NameData07007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07008() As String
            Get
                Return ResourceManager.GetString("NameData07008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07009() As String
            Get
                Return ResourceManager.GetString("NameData07009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0700A() As String
            Get
                Return ResourceManager.GetString("NameData0700A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0700B() As String
            Get
                Return ResourceManager.GetString("NameData0700B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0700C() As String
            Get
                Return ResourceManager.GetString("NameData0700C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0700D() As String
            Get
                Return ResourceManager.GetString("NameData0700D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0700E() As String
            Get
                Return ResourceManager.GetString("NameData0700E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0700F() As String
            Get
                Return ResourceManager.GetString("NameData0700F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07010() As String
            Get
                Return ResourceManager.GetString("NameData07010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07011() As String
            Get
                Return ResourceManager.GetString("NameData07011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07012() As String
            Get
                Return ResourceManager.GetString("NameData07012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07013() As String
            Get
                Return ResourceManager.GetString("NameData07013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07014() As String
            Get
                Return ResourceManager.GetString("NameData07014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07015() As String
            Get
                Return ResourceManager.GetString("NameData07015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07016() As String
            Get
                Return ResourceManager.GetString("NameData07016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07017() As String
            Get
                Return ResourceManager.GetString("NameData07017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07018() As String
            Get
                Return ResourceManager.GetString("NameData07018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07019() As String
            Get
                Return ResourceManager.GetString("NameData07019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0701A() As String
            Get
                Return ResourceManager.GetString("NameData0701A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0701B() As String
            Get
                Return ResourceManager.GetString("NameData0701B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0701C() As String
            Get
                Return ResourceManager.GetString("NameData0701C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0701D() As String
            Get
                Return ResourceManager.GetString("NameData0701D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0701E() As String
            Get
                Return ResourceManager.GetString("NameData0701E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0701F() As String
            Get
                Return ResourceManager.GetString("NameData0701F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07020() As String
            Get
                Return ResourceManager.GetString("NameData07020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07021() As String
            Get
                Return ResourceManager.GetString("NameData07021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07022() As String
            Get
                Return ResourceManager.GetString("NameData07022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07023() As String
            Get
                Return ResourceManager.GetString("NameData07023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07024() As String
            Get
                Return ResourceManager.GetString("NameData07024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07025() As String
            Get
                Return ResourceManager.GetString("NameData07025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07026() As String
            Get
                Return ResourceManager.GetString("NameData07026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07027() As String
            Get
                Return ResourceManager.GetString("NameData07027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07028() As String
            Get
                Return ResourceManager.GetString("NameData07028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07029() As String
            Get
                Return ResourceManager.GetString("NameData07029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0702A() As String
            Get
                Return ResourceManager.GetString("NameData0702A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0702B() As String
            Get
                Return ResourceManager.GetString("NameData0702B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0702C() As String
            Get
                Return ResourceManager.GetString("NameData0702C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0702D() As String
            Get
                Return ResourceManager.GetString("NameData0702D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0702E() As String
            Get
                Return ResourceManager.GetString("NameData0702E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0702F() As String
            Get
                Return ResourceManager.GetString("NameData0702F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07030() As String
            Get
                Return ResourceManager.GetString("NameData07030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07031() As String
            Get
                Return ResourceManager.GetString("NameData07031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07032() As String
            Get
                Return ResourceManager.GetString("NameData07032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07033() As String
            Get
                Return ResourceManager.GetString("NameData07033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07034() As String
            Get
                Return ResourceManager.GetString("NameData07034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07035() As String
            Get
                Return ResourceManager.GetString("NameData07035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07036() As String
            Get
                Return ResourceManager.GetString("NameData07036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07037() As String
            Get
                Return ResourceManager.GetString("NameData07037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07038() As String
            Get
                Return ResourceManager.GetString("NameData07038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07039() As String
            Get
                Return ResourceManager.GetString("NameData07039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0703A() As String
            Get
                Return ResourceManager.GetString("NameData0703A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0703B() As String
            Get
                Return ResourceManager.GetString("NameData0703B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0703C() As String
            Get
                Return ResourceManager.GetString("NameData0703C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0703D() As String
            Get
                Return ResourceManager.GetString("NameData0703D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0703E() As String
            Get
                Return ResourceManager.GetString("NameData0703E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0703F() As String
            Get
                Return ResourceManager.GetString("NameData0703F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07040() As String
            Get
                Return ResourceManager.GetString("NameData07040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07041() As String
            Get
                Return ResourceManager.GetString("NameData07041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07042() As String
            Get
                Return ResourceManager.GetString("NameData07042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07043() As String
            Get
                Return ResourceManager.GetString("NameData07043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07044() As String
            Get
                Return ResourceManager.GetString("NameData07044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07045() As String
            Get
                Return ResourceManager.GetString("NameData07045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07046() As String
            Get
                Return ResourceManager.GetString("NameData07046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07047() As String
            Get
                Return ResourceManager.GetString("NameData07047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07048() As String
            Get
                Return ResourceManager.GetString("NameData07048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07049() As String
            Get
                Return ResourceManager.GetString("NameData07049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0704A() As String
            Get
                Return ResourceManager.GetString("NameData0704A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0704B() As String
            Get
                Return ResourceManager.GetString("NameData0704B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0704C() As String
            Get
                Return ResourceManager.GetString("NameData0704C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0704D() As String
            Get
                Return ResourceManager.GetString("NameData0704D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0704E() As String
            Get
                Return ResourceManager.GetString("NameData0704E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0704F() As String
            Get
                Return ResourceManager.GetString("NameData0704F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07050() As String
            Get
                Return ResourceManager.GetString("NameData07050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07051() As String
            Get
                Return ResourceManager.GetString("NameData07051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07052() As String
            Get
                Return ResourceManager.GetString("NameData07052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07053() As String
            Get
                Return ResourceManager.GetString("NameData07053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07054() As String
            Get
                Return ResourceManager.GetString("NameData07054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07055() As String
            Get
                Return ResourceManager.GetString("NameData07055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07056() As String
            Get
                Return ResourceManager.GetString("NameData07056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07057() As String
            Get
                Return ResourceManager.GetString("NameData07057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07058() As String
            Get
                Return ResourceManager.GetString("NameData07058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07059() As String
            Get
                Return ResourceManager.GetString("NameData07059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0705A() As String
            Get
                Return ResourceManager.GetString("NameData0705A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0705B() As String
            Get
                Return ResourceManager.GetString("NameData0705B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0705C() As String
            Get
                Return ResourceManager.GetString("NameData0705C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0705D() As String
            Get
                Return ResourceManager.GetString("NameData0705D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0705E() As String
            Get
                Return ResourceManager.GetString("NameData0705E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0705F() As String
            Get
                Return ResourceManager.GetString("NameData0705F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07060() As String
            Get
                Return ResourceManager.GetString("NameData07060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07061() As String
            Get
                Return ResourceManager.GetString("NameData07061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07062() As String
            Get
                Return ResourceManager.GetString("NameData07062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07063() As String
            Get
                Return ResourceManager.GetString("NameData07063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07064() As String
            Get
                Return ResourceManager.GetString("NameData07064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07065() As String
            Get
                Return ResourceManager.GetString("NameData07065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07066() As String
            Get
                Return ResourceManager.GetString("NameData07066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07067() As String
            Get
                Return ResourceManager.GetString("NameData07067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07068() As String
            Get
                Return ResourceManager.GetString("NameData07068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07069() As String
            Get
                Return ResourceManager.GetString("NameData07069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0706A() As String
            Get
                Return ResourceManager.GetString("NameData0706A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0706B() As String
            Get
                Return ResourceManager.GetString("NameData0706B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0706C() As String
            Get
                Return ResourceManager.GetString("NameData0706C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0706D() As String
            Get
                Return ResourceManager.GetString("NameData0706D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0706E() As String
            Get
                Return ResourceManager.GetString("NameData0706E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0706F() As String
            Get
                Return ResourceManager.GetString("NameData0706F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07070() As String
            Get
                Return ResourceManager.GetString("NameData07070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07071() As String
            Get
                Return ResourceManager.GetString("NameData07071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07072() As String
            Get
                Return ResourceManager.GetString("NameData07072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07073() As String
            Get
                Return ResourceManager.GetString("NameData07073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07074() As String
            Get
                Return ResourceManager.GetString("NameData07074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07075() As String
            Get
                Return ResourceManager.GetString("NameData07075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07076() As String
            Get
                Return ResourceManager.GetString("NameData07076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07077() As String
            Get
                Return ResourceManager.GetString("NameData07077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07078() As String
            Get
                Return ResourceManager.GetString("NameData07078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07079() As String
            Get
                Return ResourceManager.GetString("NameData07079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0707A() As String
            Get
                Return ResourceManager.GetString("NameData0707A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0707B() As String
            Get
                Return ResourceManager.GetString("NameData0707B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0707C() As String
            Get
                Return ResourceManager.GetString("NameData0707C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0707D() As String
            Get
                Return ResourceManager.GetString("NameData0707D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0707E() As String
            Get
                Return ResourceManager.GetString("NameData0707E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0707F() As String
            Get
                Return ResourceManager.GetString("NameData0707F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A00() As String
            Get
                Return ResourceManager.GetString("NameData07A00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A01() As String
            Get
                Return ResourceManager.GetString("NameData07A01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A02() As String
            Get
                Return ResourceManager.GetString("NameData07A02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A03() As String
            Get
                Return ResourceManager.GetString("NameData07A03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A04() As String
            Get
                Return ResourceManager.GetString("NameData07A04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A05() As String
            Get
                Return ResourceManager.GetString("NameData07A05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A06() As String
            Get
                Return ResourceManager.GetString("NameData07A06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A07() As String
            Get
                Return ResourceManager.GetString("NameData07A07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A08() As String
            Get
                Return ResourceManager.GetString("NameData07A08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A09() As String
            Get
                Return ResourceManager.GetString("NameData07A09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A0A() As String
            Get
                Return ResourceManager.GetString("NameData07A0A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A0B() As String
            Get
                Return ResourceManager.GetString("NameData07A0B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A0C() As String
            Get
                Return ResourceManager.GetString("NameData07A0C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A0D() As String
            Get
                Return ResourceManager.GetString("NameData07A0D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A0E() As String
            Get
                Return ResourceManager.GetString("NameData07A0E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A0F() As String
            Get
                Return ResourceManager.GetString("NameData07A0F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A10() As String
            Get
                Return ResourceManager.GetString("NameData07A10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A11() As String
            Get
                Return ResourceManager.GetString("NameData07A11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A12() As String
            Get
                Return ResourceManager.GetString("NameData07A12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A13() As String
            Get
                Return ResourceManager.GetString("NameData07A13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A14() As String
            Get
                Return ResourceManager.GetString("NameData07A14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A15() As String
            Get
                Return ResourceManager.GetString("NameData07A15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A16() As String
            Get
                Return ResourceManager.GetString("NameData07A16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A17() As String
            Get
                Return ResourceManager.GetString("NameData07A17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A18() As String
            Get
                Return ResourceManager.GetString("NameData07A18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A19() As String
            Get
                Return ResourceManager.GetString("NameData07A19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A1A() As String
            Get
                Return ResourceManager.GetString("NameData07A1A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A1B() As String
            Get
                Return ResourceManager.GetString("NameData07A1B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A1C() As String
            Get
                Return ResourceManager.GetString("NameData07A1C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A1D() As String
            Get
                Return ResourceManager.GetString("NameData07A1D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A1E() As String
            Get
                Return ResourceManager.GetString("NameData07A1E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A1F() As String
            Get
                Return ResourceManager.GetString("NameData07A1F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A20() As String
            Get
                Return ResourceManager.GetString("NameData07A20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A21() As String
            Get
                Return ResourceManager.GetString("NameData07A21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A22() As String
            Get
                Return ResourceManager.GetString("NameData07A22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A23() As String
            Get
                Return ResourceManager.GetString("NameData07A23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A24() As String
            Get
                Return ResourceManager.GetString("NameData07A24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A25() As String
            Get
                Return ResourceManager.GetString("NameData07A25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A26() As String
            Get
                Return ResourceManager.GetString("NameData07A26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A27() As String
            Get
                Return ResourceManager.GetString("NameData07A27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A28() As String
            Get
                Return ResourceManager.GetString("NameData07A28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A29() As String
            Get
                Return ResourceManager.GetString("NameData07A29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A2A() As String
            Get
                Return ResourceManager.GetString("NameData07A2A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A2B() As String
            Get
                Return ResourceManager.GetString("NameData07A2B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A2C() As String
            Get
                Return ResourceManager.GetString("NameData07A2C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A2D() As String
            Get
                Return ResourceManager.GetString("NameData07A2D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A2E() As String
            Get
                Return ResourceManager.GetString("NameData07A2E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A2F() As String
            Get
                Return ResourceManager.GetString("NameData07A2F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A30() As String
            Get
                Return ResourceManager.GetString("NameData07A30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A31() As String
            Get
                Return ResourceManager.GetString("NameData07A31", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A32() As String
            Get
                Return ResourceManager.GetString("NameData07A32", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A33() As String
            Get
                Return ResourceManager.GetString("NameData07A33", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A34() As String
            Get
                Return ResourceManager.GetString("NameData07A34", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A35() As String
            Get
                Return ResourceManager.GetString("NameData07A35", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A36() As String
            Get
                Return ResourceManager.GetString("NameData07A36", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A37() As String
            Get
                Return ResourceManager.GetString("NameData07A37", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A38() As String
            Get
                Return ResourceManager.GetString("NameData07A38", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A39() As String
            Get
                Return ResourceManager.GetString("NameData07A39", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A3A() As String
            Get
                Return ResourceManager.GetString("NameData07A3A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A3B() As String
            Get
                Return ResourceManager.GetString("NameData07A3B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A3C() As String
            Get
                Return ResourceManager.GetString("NameData07A3C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A3D() As String
            Get
                Return ResourceManager.GetString("NameData07A3D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A3E() As String
            Get
                Return ResourceManager.GetString("NameData07A3E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A3F() As String
            Get
                Return ResourceManager.GetString("NameData07A3F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A40() As String
            Get
                Return ResourceManager.GetString("NameData07A40", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A41() As String
            Get
                Return ResourceManager.GetString("NameData07A41", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A42() As String
            Get
                Return ResourceManager.GetString("NameData07A42", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A43() As String
            Get
                Return ResourceManager.GetString("NameData07A43", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A44() As String
            Get
                Return ResourceManager.GetString("NameData07A44", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A45() As String
            Get
                Return ResourceManager.GetString("NameData07A45", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A46() As String
            Get
                Return ResourceManager.GetString("NameData07A46", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A47() As String
            Get
                Return ResourceManager.GetString("NameData07A47", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A48() As String
            Get
                Return ResourceManager.GetString("NameData07A48", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A49() As String
            Get
                Return ResourceManager.GetString("NameData07A49", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A4A() As String
            Get
                Return ResourceManager.GetString("NameData07A4A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A4B() As String
            Get
                Return ResourceManager.GetString("NameData07A4B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A4C() As String
            Get
                Return ResourceManager.GetString("NameData07A4C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A4D() As String
            Get
                Return ResourceManager.GetString("NameData07A4D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A4E() As String
            Get
                Return ResourceManager.GetString("NameData07A4E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A4F() As String
            Get
                Return ResourceManager.GetString("NameData07A4F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A50() As String
            Get
                Return ResourceManager.GetString("NameData07A50", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A51() As String
            Get
                Return ResourceManager.GetString("NameData07A51", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A52() As String
            Get
                Return ResourceManager.GetString("NameData07A52", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A53() As String
            Get
                Return ResourceManager.GetString("NameData07A53", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A54() As String
            Get
                Return ResourceManager.GetString("NameData07A54", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A55() As String
            Get
                Return ResourceManager.GetString("NameData07A55", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A56() As String
            Get
                Return ResourceManager.GetString("NameData07A56", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A57() As String
            Get
                Return ResourceManager.GetString("NameData07A57", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A58() As String
            Get
                Return ResourceManager.GetString("NameData07A58", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A59() As String
            Get
                Return ResourceManager.GetString("NameData07A59", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A5A() As String
            Get
                Return ResourceManager.GetString("NameData07A5A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A5B() As String
            Get
                Return ResourceManager.GetString("NameData07A5B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A5C() As String
            Get
                Return ResourceManager.GetString("NameData07A5C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A5D() As String
            Get
                Return ResourceManager.GetString("NameData07A5D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A5E() As String
            Get
                Return ResourceManager.GetString("NameData07A5E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A5F() As String
            Get
                Return ResourceManager.GetString("NameData07A5F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A60() As String
            Get
                Return ResourceManager.GetString("NameData07A60", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A61() As String
            Get
                Return ResourceManager.GetString("NameData07A61", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A62() As String
            Get
                Return ResourceManager.GetString("NameData07A62", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A63() As String
            Get
                Return ResourceManager.GetString("NameData07A63", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A64() As String
            Get
                Return ResourceManager.GetString("NameData07A64", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A65() As String
            Get
                Return ResourceManager.GetString("NameData07A65", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A66() As String
            Get
                Return ResourceManager.GetString("NameData07A66", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A67() As String
            Get
                Return ResourceManager.GetString("NameData07A67", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A68() As String
            Get
                Return ResourceManager.GetString("NameData07A68", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A69() As String
            Get
                Return ResourceManager.GetString("NameData07A69", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A6A() As String
            Get
                Return ResourceManager.GetString("NameData07A6A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A6B() As String
            Get
                Return ResourceManager.GetString("NameData07A6B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A6C() As String
            Get
                Return ResourceManager.GetString("NameData07A6C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A6D() As String
            Get
                Return ResourceManager.GetString("NameData07A6D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A6E() As String
            Get
                Return ResourceManager.GetString("NameData07A6E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A6F() As String
            Get
                Return ResourceManager.GetString("NameData07A6F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A70() As String
            Get
                Return ResourceManager.GetString("NameData07A70", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A71() As String
            Get
                Return ResourceManager.GetString("NameData07A71", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A72() As String
            Get
                Return ResourceManager.GetString("NameData07A72", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A73() As String
            Get
                Return ResourceManager.GetString("NameData07A73", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A74() As String
            Get
                Return ResourceManager.GetString("NameData07A74", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A75() As String
            Get
                Return ResourceManager.GetString("NameData07A75", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
