Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Module Resources

        Public ReadOnly Property NameData141DE() As String
            Get
                Return ResourceManager.GetString("NameData141DE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141DF() As String
            Get
                Return ResourceManager.GetString("NameData141DF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E0() As String
            Get
                Return ResourceManager.GetString("NameData141E0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E1() As String
            Get
                Return ResourceManager.GetString("NameData141E1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E2() As String
            Get
                Return ResourceManager.GetString("NameData141E2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E3() As String
            Get
                Return ResourceManager.GetString("NameData141E3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E4() As String
            Get
                Return ResourceManager.GetString("NameData141E4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E5() As String
            Get
                Return ResourceManager.GetString("NameData141E5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E6() As String
            Get
                Return ResourceManager.GetString("NameData141E6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData141E7() As String
            Get
                Return ResourceManager.GetString("NameData141E7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14200() As String
            Get
                Return ResourceManager.GetString("NameData14200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14202() As String
            Get
                Return ResourceManager.GetString("NameData14202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14204() As String
            Get
                Return ResourceManager.GetString("NameData14204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14206() As String
            Get
                Return ResourceManager.GetString("NameData14206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14208() As String
            Get
                Return ResourceManager.GetString("NameData14208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1420A() As String
            Get
                Return ResourceManager.GetString("NameData1420A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1420C() As String
            Get
                Return ResourceManager.GetString("NameData1420C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14300() As String
            Get
                Return ResourceManager.GetString("NameData14300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14800() As String
            Get
                Return ResourceManager.GetString("NameData14800", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14802() As String
            Get
                Return ResourceManager.GetString("NameData14802", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14804() As String
            Get
                Return ResourceManager.GetString("NameData14804", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14806() As String
            Get
                Return ResourceManager.GetString("NameData14806", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14808() As String
            Get
                Return ResourceManager.GetString("NameData14808", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1480A() As String
            Get
                Return ResourceManager.GetString("NameData1480A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1480C() As String
            Get
                Return ResourceManager.GetString("NameData1480C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1480E() As String
            Get
                Return ResourceManager.GetString("NameData1480E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14810() As String
            Get
                Return ResourceManager.GetString("NameData14810", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14812() As String
            Get
                Return ResourceManager.GetString("NameData14812", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14814() As String
            Get
                Return ResourceManager.GetString("NameData14814", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14816() As String
            Get
                Return ResourceManager.GetString("NameData14816", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14818() As String
            Get
                Return ResourceManager.GetString("NameData14818", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1481A() As String
            Get
                Return ResourceManager.GetString("NameData1481A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1481C() As String
            Get
                Return ResourceManager.GetString("NameData1481C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1481E() As String
            Get
                Return ResourceManager.GetString("NameData1481E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14820() As String
            Get
                Return ResourceManager.GetString("NameData14820", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14822() As String
            Get
                Return ResourceManager.GetString("NameData14822", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14824() As String
            Get
                Return ResourceManager.GetString("NameData14824", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14826() As String
            Get
                Return ResourceManager.GetString("NameData14826", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14828() As String
            Get
                Return ResourceManager.GetString("NameData14828", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1482A() As String
            Get
                Return ResourceManager.GetString("NameData1482A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1482C() As String
            Get
                Return ResourceManager.GetString("NameData1482C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1482E() As String
            Get
                Return ResourceManager.GetString("NameData1482E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14830() As String
            Get
                Return ResourceManager.GetString("NameData14830", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14832() As String
            Get
                Return ResourceManager.GetString("NameData14832", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14834() As String
            Get
                Return ResourceManager.GetString("NameData14834", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14836() As String
            Get
                Return ResourceManager.GetString("NameData14836", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14838() As String
            Get
                Return ResourceManager.GetString("NameData14838", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1483A() As String
            Get
                Return ResourceManager.GetString("NameData1483A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1483C() As String
            Get
                Return ResourceManager.GetString("NameData1483C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1483E() As String
            Get
                Return ResourceManager.GetString("NameData1483E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14840() As String
            Get
                Return ResourceManager.GetString("NameData14840", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14842() As String
            Get
                Return ResourceManager.GetString("NameData14842", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14844() As String
            Get
                Return ResourceManager.GetString("NameData14844", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14846() As String
            Get
                Return ResourceManager.GetString("NameData14846", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData14848() As String
            Get
                Return ResourceManager.GetString("NameData14848", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1484A() As String
            Get
                Return ResourceManager.GetString("NameData1484A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1484C() As String
            Get
                Return ResourceManager.GetString("NameData1484C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1484E() As String
            Get
                Return ResourceManager.GetString("NameData1484E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15000() As String
            Get
                Return ResourceManager.GetString("NameData15000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15002() As String
            Get
                Return ResourceManager.GetString("NameData15002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15003() As String
            Get
                Return ResourceManager.GetString("NameData15003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15004() As String
            Get
                Return ResourceManager.GetString("NameData15004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15005() As String
            Get
                Return ResourceManager.GetString("NameData15005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15006() As String
            Get
                Return ResourceManager.GetString("NameData15006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15007() As String
            Get
                Return ResourceManager.GetString("NameData15007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15008() As String
            Get
                Return ResourceManager.GetString("NameData15008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData15009() As String
            Get
                Return ResourceManager.GetString("NameData15009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1500A() As String
            Get
                Return ResourceManager.GetString("NameData1500A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1500B() As String
            Get
                Return ResourceManager.GetString("NameData1500B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1500C() As String
            Get
                Return ResourceManager.GetString("NameData1500C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1500D() As String
            Get
                Return ResourceManager.GetString("NameData1500D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1500E() As String
            Get
                Return ResourceManager.GetString("NameData1500E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17000() As String
            Get
                Return ResourceManager.GetString("NameData17000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17001() As String
            Get
                Return ResourceManager.GetString("NameData17001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17002() As String
            Get
                Return ResourceManager.GetString("NameData17002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17003() As String
            Get
                Return ResourceManager.GetString("NameData17003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17004() As String
            Get
                Return ResourceManager.GetString("NameData17004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17005() As String
            Get
                Return ResourceManager.GetString("NameData17005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17006() As String
            Get
                Return ResourceManager.GetString("NameData17006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17007() As String
            Get
                Return ResourceManager.GetString("NameData17007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17008() As String
            Get
                Return ResourceManager.GetString("NameData17008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17009() As String
            Get
                Return ResourceManager.GetString("NameData17009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1700A() As String
            Get
                Return ResourceManager.GetString("NameData1700A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1700B() As String
            Get
                Return ResourceManager.GetString("NameData1700B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1700C() As String
            Get
                Return ResourceManager.GetString("NameData1700C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1700D() As String
            Get
                Return ResourceManager.GetString("NameData1700D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1700E() As String
            Get
                Return ResourceManager.GetString("NameData1700E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1700F() As String
            Get
                Return ResourceManager.GetString("NameData1700F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17010() As String
            Get
                Return ResourceManager.GetString("NameData17010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17011() As String
            Get
                Return ResourceManager.GetString("NameData17011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17012() As String
            Get
                Return ResourceManager.GetString("NameData17012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17013() As String
            Get
                Return ResourceManager.GetString("NameData17013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17014() As String
            Get
                Return ResourceManager.GetString("NameData17014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17015() As String
            Get
                Return ResourceManager.GetString("NameData17015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17016() As String
            Get
                Return ResourceManager.GetString("NameData17016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17017() As String
            Get
                Return ResourceManager.GetString("NameData17017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17018() As String
            Get
                Return ResourceManager.GetString("NameData17018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17019() As String
            Get
                Return ResourceManager.GetString("NameData17019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1701A() As String
            Get
                Return ResourceManager.GetString("NameData1701A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1701B() As String
            Get
                Return ResourceManager.GetString("NameData1701B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1701C() As String
            Get
                Return ResourceManager.GetString("NameData1701C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1701D() As String
            Get
                Return ResourceManager.GetString("NameData1701D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1701E() As String
            Get
                Return ResourceManager.GetString("NameData1701E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1701F() As String
            Get
                Return ResourceManager.GetString("NameData1701F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17020() As String
            Get
                Return ResourceManager.GetString("NameData17020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17021() As String
            Get
                Return ResourceManager.GetString("NameData17021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17022() As String
            Get
                Return ResourceManager.GetString("NameData17022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17023() As String
            Get
                Return ResourceManager.GetString("NameData17023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17024() As String
            Get
                Return ResourceManager.GetString("NameData17024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17025() As String
            Get
                Return ResourceManager.GetString("NameData17025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17026() As String
            Get
                Return ResourceManager.GetString("NameData17026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17027() As String
            Get
                Return ResourceManager.GetString("NameData17027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17028() As String
            Get
                Return ResourceManager.GetString("NameData17028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17029() As String
            Get
                Return ResourceManager.GetString("NameData17029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1702A() As String
            Get
                Return ResourceManager.GetString("NameData1702A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1702B() As String
            Get
                Return ResourceManager.GetString("NameData1702B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1702C() As String
            Get
                Return ResourceManager.GetString("NameData1702C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1702D() As String
            Get
                Return ResourceManager.GetString("NameData1702D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1702E() As String
            Get
                Return ResourceManager.GetString("NameData1702E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1702F() As String
            Get
                Return ResourceManager.GetString("NameData1702F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17030() As String
            Get
                Return ResourceManager.GetString("NameData17030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17031() As String
            Get
                Return ResourceManager.GetString("NameData17031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17032() As String
            Get
                Return ResourceManager.GetString("NameData17032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17033() As String
            Get
                Return ResourceManager.GetString("NameData17033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17034() As String
            Get
                Return ResourceManager.GetString("NameData17034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17035() As String
            Get
                Return ResourceManager.GetString("NameData17035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17036() As String
            Get
                Return ResourceManager.GetString("NameData17036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17037() As String
            Get
                Return ResourceManager.GetString("NameData17037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17038() As String
            Get
                Return ResourceManager.GetString("NameData17038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17039() As String
            Get
                Return ResourceManager.GetString("NameData17039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1703A() As String
            Get
                Return ResourceManager.GetString("NameData1703A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1703B() As String
            Get
                Return ResourceManager.GetString("NameData1703B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1703C() As String
            Get
                Return ResourceManager.GetString("NameData1703C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1703D() As String
            Get
                Return ResourceManager.GetString("NameData1703D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1703E() As String
            Get
                Return ResourceManager.GetString("NameData1703E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1703F() As String
            Get
                Return ResourceManager.GetString("NameData1703F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17040() As String
            Get
                Return ResourceManager.GetString("NameData17040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17041() As String
            Get
                Return ResourceManager.GetString("NameData17041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17042() As String
            Get
                Return ResourceManager.GetString("NameData17042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17043() As String
            Get
                Return ResourceManager.GetString("NameData17043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17044() As String
            Get
                Return ResourceManager.GetString("NameData17044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17045() As String
            Get
                Return ResourceManager.GetString("NameData17045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17046() As String
            Get
                Return ResourceManager.GetString("NameData17046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17047() As String
            Get
                Return ResourceManager.GetString("NameData17047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17048() As String
            Get
                Return ResourceManager.GetString("NameData17048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17049() As String
            Get
                Return ResourceManager.GetString("NameData17049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1704A() As String
            Get
                Return ResourceManager.GetString("NameData1704A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1704B() As String
            Get
                Return ResourceManager.GetString("NameData1704B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1704C() As String
            Get
                Return ResourceManager.GetString("NameData1704C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1704D() As String
            Get
                Return ResourceManager.GetString("NameData1704D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1704E() As String
            Get
                Return ResourceManager.GetString("NameData1704E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1704F() As String
            Get
                Return ResourceManager.GetString("NameData1704F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17050() As String
            Get
                Return ResourceManager.GetString("NameData17050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17051() As String
            Get
                Return ResourceManager.GetString("NameData17051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17052() As String
            Get
                Return ResourceManager.GetString("NameData17052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17053() As String
            Get
                Return ResourceManager.GetString("NameData17053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17054() As String
            Get
                Return ResourceManager.GetString("NameData17054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17055() As String
            Get
                Return ResourceManager.GetString("NameData17055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17056() As String
            Get
                Return ResourceManager.GetString("NameData17056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17057() As String
            Get
                Return ResourceManager.GetString("NameData17057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17058() As String
            Get
                Return ResourceManager.GetString("NameData17058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17059() As String
            Get
                Return ResourceManager.GetString("NameData17059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1705A() As String
            Get
                Return ResourceManager.GetString("NameData1705A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1705B() As String
            Get
                Return ResourceManager.GetString("NameData1705B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1705C() As String
            Get
                Return ResourceManager.GetString("NameData1705C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1705D() As String
            Get
                Return ResourceManager.GetString("NameData1705D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1705E() As String
            Get
                Return ResourceManager.GetString("NameData1705E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1705F() As String
            Get
                Return ResourceManager.GetString("NameData1705F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17060() As String
            Get
                Return ResourceManager.GetString("NameData17060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17061() As String
            Get
                Return ResourceManager.GetString("NameData17061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17062() As String
            Get
                Return ResourceManager.GetString("NameData17062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17063() As String
            Get
                Return ResourceManager.GetString("NameData17063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17064() As String
            Get
                Return ResourceManager.GetString("NameData17064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17065() As String
            Get
                Return ResourceManager.GetString("NameData17065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17066() As String
            Get
                Return ResourceManager.GetString("NameData17066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17067() As String
            Get
                Return ResourceManager.GetString("NameData17067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17068() As String
            Get
                Return ResourceManager.GetString("NameData17068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17069() As String
            Get
                Return ResourceManager.GetString("NameData17069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1706A() As String
            Get
                Return ResourceManager.GetString("NameData1706A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1706B() As String
            Get
                Return ResourceManager.GetString("NameData1706B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1706C() As String
            Get
                Return ResourceManager.GetString("NameData1706C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1706D() As String
            Get
                Return ResourceManager.GetString("NameData1706D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1706E() As String
            Get
                Return ResourceManager.GetString("NameData1706E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1706F() As String
            Get
                Return ResourceManager.GetString("NameData1706F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17070() As String
            Get
                Return ResourceManager.GetString("NameData17070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17071() As String
            Get
                Return ResourceManager.GetString("NameData17071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17072() As String
            Get
                Return ResourceManager.GetString("NameData17072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17073() As String
            Get
                Return ResourceManager.GetString("NameData17073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17074() As String
            Get
                Return ResourceManager.GetString("NameData17074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17075() As String
            Get
                Return ResourceManager.GetString("NameData17075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17076() As String
            Get
                Return ResourceManager.GetString("NameData17076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17077() As String
            Get
                Return ResourceManager.GetString("NameData17077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17078() As String
            Get
                Return ResourceManager.GetString("NameData17078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17079() As String
            Get
                Return ResourceManager.GetString("NameData17079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1707A() As String
            Get
                Return ResourceManager.GetString("NameData1707A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1707B() As String
            Get
                Return ResourceManager.GetString("NameData1707B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1707C() As String
            Get
                Return ResourceManager.GetString("NameData1707C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1707D() As String
            Get
                Return ResourceManager.GetString("NameData1707D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1707E() As String
            Get
                Return ResourceManager.GetString("NameData1707E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1707F() As String
            Get
                Return ResourceManager.GetString("NameData1707F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A00() As String
            Get
                Return ResourceManager.GetString("NameData17A00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A01() As String
            Get
                Return ResourceManager.GetString("NameData17A01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A02() As String
            Get
                Return ResourceManager.GetString("NameData17A02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A03() As String
            Get
                Return ResourceManager.GetString("NameData17A03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A04() As String
            Get
                Return ResourceManager.GetString("NameData17A04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A05() As String
            Get
                Return ResourceManager.GetString("NameData17A05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A06() As String
            Get
                Return ResourceManager.GetString("NameData17A06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A07() As String
            Get
                Return ResourceManager.GetString("NameData17A07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A08() As String
            Get
                Return ResourceManager.GetString("NameData17A08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A09() As String
            Get
                Return ResourceManager.GetString("NameData17A09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A0A() As String
            Get
                Return ResourceManager.GetString("NameData17A0A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A0B() As String
            Get
                Return ResourceManager.GetString("NameData17A0B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A0C() As String
            Get
                Return ResourceManager.GetString("NameData17A0C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A0D() As String
            Get
                Return ResourceManager.GetString("NameData17A0D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A0E() As String
            Get
                Return ResourceManager.GetString("NameData17A0E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A0F() As String
            Get
                Return ResourceManager.GetString("NameData17A0F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A10() As String
            Get
                Return ResourceManager.GetString("NameData17A10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A11() As String
            Get
                Return ResourceManager.GetString("NameData17A11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A12() As String
            Get
                Return ResourceManager.GetString("NameData17A12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A13() As String
            Get
                Return ResourceManager.GetString("NameData17A13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A14() As String
            Get
                Return ResourceManager.GetString("NameData17A14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A15() As String
            Get
                Return ResourceManager.GetString("NameData17A15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A16() As String
            Get
                Return ResourceManager.GetString("NameData17A16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A17() As String
            Get
                Return ResourceManager.GetString("NameData17A17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A18() As String
            Get
                Return ResourceManager.GetString("NameData17A18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A19() As String
            Get
                Return ResourceManager.GetString("NameData17A19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A1A() As String
            Get
                Return ResourceManager.GetString("NameData17A1A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A1B() As String
            Get
                Return ResourceManager.GetString("NameData17A1B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A1C() As String
            Get
                Return ResourceManager.GetString("NameData17A1C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A1D() As String
            Get
                Return ResourceManager.GetString("NameData17A1D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A1E() As String
            Get
                Return ResourceManager.GetString("NameData17A1E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A1F() As String
            Get
                Return ResourceManager.GetString("NameData17A1F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A20() As String
            Get
                Return ResourceManager.GetString("NameData17A20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A21() As String
            Get
                Return ResourceManager.GetString("NameData17A21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A22() As String
            Get
                Return ResourceManager.GetString("NameData17A22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A23() As String
            Get
                Return ResourceManager.GetString("NameData17A23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A24() As String
            Get
                Return ResourceManager.GetString("NameData17A24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A25() As String
            Get
                Return ResourceManager.GetString("NameData17A25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A26() As String
            Get
                Return ResourceManager.GetString("NameData17A26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A27() As String
            Get
                Return ResourceManager.GetString("NameData17A27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A28() As String
            Get
                Return ResourceManager.GetString("NameData17A28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A29() As String
            Get
                Return ResourceManager.GetString("NameData17A29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A2A() As String
            Get
                Return ResourceManager.GetString("NameData17A2A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A2B() As String
            Get
                Return ResourceManager.GetString("NameData17A2B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A2C() As String
            Get
                Return ResourceManager.GetString("NameData17A2C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A2D() As String
            Get
                Return ResourceManager.GetString("NameData17A2D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A2E() As String
            Get
                Return ResourceManager.GetString("NameData17A2E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A2F() As String
            Get
                Return ResourceManager.GetString("NameData17A2F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A30() As String
            Get
                Return ResourceManager.GetString("NameData17A30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A31() As String
            Get
                Return ResourceManager.GetString("NameData17A31", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A32() As String
            Get
                Return ResourceManager.GetString("NameData17A32", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A33() As String
            Get
                Return ResourceManager.GetString("NameData17A33", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A34() As String
            Get
                Return ResourceManager.GetString("NameData17A34", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A35() As String
            Get
                Return ResourceManager.GetString("NameData17A35", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A36() As String
            Get
                Return ResourceManager.GetString("NameData17A36", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A37() As String
            Get
                Return ResourceManager.GetString("NameData17A37", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A38() As String
            Get
                Return ResourceManager.GetString("NameData17A38", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A39() As String
            Get
                Return ResourceManager.GetString("NameData17A39", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A3A() As String
            Get
                Return ResourceManager.GetString("NameData17A3A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A3B() As String
            Get
                Return ResourceManager.GetString("NameData17A3B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A3C() As String
            Get
                Return ResourceManager.GetString("NameData17A3C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData17A3D() As String
            Get
                Return ResourceManager.GetString("NameData17A3D", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
