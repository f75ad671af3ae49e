Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Public Module Resources
        
        Public ReadOnly Property NameData100BF() As String
            Get
                Return ResourceManager.GetString("NameData100BF", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100C0() As String
            Get
                Return ResourceManager.GetString("NameData100C0", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100C2() As String
            Get
                Return ResourceManager.GetString("NameData100C2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100C4() As String
            Get
                Return ResourceManager.GetString("NameData100C4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100C6() As String
            Get
                Return ResourceManager.GetString("NameData100C6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100C8() As String
            Get
                Return ResourceManager.GetString("NameData100C8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100CA() As String
            Get
                Return ResourceManager.GetString("NameData100CA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100CC() As String
            Get
                Return ResourceManager.GetString("NameData100CC", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100CE() As String
            Get
                Return ResourceManager.GetString("NameData100CE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100D0() As String
            Get
                Return ResourceManager.GetString("NameData100D0", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100D2() As String
            Get
                Return ResourceManager.GetString("NameData100D2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100D4() As String
            Get
                Return ResourceManager.GetString("NameData100D4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100D6() As String
            Get
                Return ResourceManager.GetString("NameData100D6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100D8() As String
            Get
                Return ResourceManager.GetString("NameData100D8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100DA() As String
            Get
                Return ResourceManager.GetString("NameData100DA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100DC() As String
            Get
                Return ResourceManager.GetString("NameData100DC", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100DE() As String
            Get
                Return ResourceManager.GetString("NameData100DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100DF() As String
            Get
                Return ResourceManager.GetString("NameData100DF", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E0() As String
            Get
                Return ResourceManager.GetString("NameData100E0", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E1() As String
            Get
                Return ResourceManager.GetString("NameData100E1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E2() As String
            Get
                Return ResourceManager.GetString("NameData100E2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E3() As String
            Get
                Return ResourceManager.GetString("NameData100E3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E4() As String
            Get
                Return ResourceManager.GetString("NameData100E4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E5() As String
            Get
                Return ResourceManager.GetString("NameData100E5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E6() As String
            Get
                Return ResourceManager.GetString("NameData100E6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E7() As String
            Get
                Return ResourceManager.GetString("NameData100E7", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E8() As String
            Get
                Return ResourceManager.GetString("NameData100E8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100E9() As String
            Get
                Return ResourceManager.GetString("NameData100E9", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100EA() As String
            Get
                Return ResourceManager.GetString("NameData100EA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100EC() As String
            Get
                Return ResourceManager.GetString("NameData100EC", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100ED() As String
            Get
                Return ResourceManager.GetString("NameData100ED", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100EE() As String
            Get
                Return ResourceManager.GetString("NameData100EE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100EF() As String
            Get
                Return ResourceManager.GetString("NameData100EF", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F0() As String
            Get
                Return ResourceManager.GetString("NameData100F0", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F1() As String
            Get
                Return ResourceManager.GetString("NameData100F1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F2() As String
            Get
                Return ResourceManager.GetString("NameData100F2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F3() As String
            Get
                Return ResourceManager.GetString("NameData100F3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F4() As String
            Get
                Return ResourceManager.GetString("NameData100F4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F5() As String
            Get
                Return ResourceManager.GetString("NameData100F5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F6() As String
            Get
                Return ResourceManager.GetString("NameData100F6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F7() As String
            Get
                Return ResourceManager.GetString("NameData100F7", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F8() As String
            Get
                Return ResourceManager.GetString("NameData100F8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100F9() As String
            Get
                Return ResourceManager.GetString("NameData100F9", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100FA() As String
            Get
                Return ResourceManager.GetString("NameData100FA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100FB() As String
            Get
                Return ResourceManager.GetString("NameData100FB", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100FC() As String
            Get
                Return ResourceManager.GetString("NameData100FC", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100FD() As String
            Get
                Return ResourceManager.GetString("NameData100FD", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100FE() As String
            Get
                Return ResourceManager.GetString("NameData100FE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData100FF() As String
            Get
                Return ResourceManager.GetString("NameData100FF", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12000() As String
            Get
                Return ResourceManager.GetString("NameData12000", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12001() As String
            Get
                Return ResourceManager.GetString("NameData12001", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12002() As String
            Get
                Return ResourceManager.GetString("NameData12002", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12003() As String
            Get
                Return ResourceManager.GetString("NameData12003", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12004() As String
            Get
                Return ResourceManager.GetString("NameData12004", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12005() As String
            Get
                Return ResourceManager.GetString("NameData12005", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12006() As String
            Get
                Return ResourceManager.GetString("NameData12006", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12007() As String
            Get
                Return ResourceManager.GetString("NameData12007", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12008() As String
            Get
                Return ResourceManager.GetString("NameData12008", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12009() As String
            Get
                Return ResourceManager.GetString("NameData12009", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1200A() As String
            Get
                Return ResourceManager.GetString("NameData1200A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1200B() As String
            Get
                Return ResourceManager.GetString("NameData1200B", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1200C() As String
            Get
                Return ResourceManager.GetString("NameData1200C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1200D() As String
            Get
                Return ResourceManager.GetString("NameData1200D", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1200E() As String
            Get
                Return ResourceManager.GetString("NameData1200E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1200F() As String
            Get
                Return ResourceManager.GetString("NameData1200F", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12010() As String
            Get
                Return ResourceManager.GetString("NameData12010", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12011() As String
            Get
                Return ResourceManager.GetString("NameData12011", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12012() As String
            Get
                Return ResourceManager.GetString("NameData12012", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12014() As String
            Get
                Return ResourceManager.GetString("NameData12014", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12016() As String
            Get
                Return ResourceManager.GetString("NameData12016", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12017() As String
            Get
                Return ResourceManager.GetString("NameData12017", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12018() As String
            Get
                Return ResourceManager.GetString("NameData12018", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12019() As String
            Get
                Return ResourceManager.GetString("NameData12019", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1201A() As String
            Get
                Return ResourceManager.GetString("NameData1201A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1201B() As String
            Get
                Return ResourceManager.GetString("NameData1201B", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1201C() As String
            Get
                Return ResourceManager.GetString("NameData1201C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1201D() As String
            Get
                Return ResourceManager.GetString("NameData1201D", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1201E() As String
            Get
                Return ResourceManager.GetString("NameData1201E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1201F() As String
            Get
                Return ResourceManager.GetString("NameData1201F", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12020() As String
            Get
                Return ResourceManager.GetString("NameData12020", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12022() As String
            Get
                Return ResourceManager.GetString("NameData12022", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12023() As String
            Get
                Return ResourceManager.GetString("NameData12023", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12024() As String
            Get
                Return ResourceManager.GetString("NameData12024", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12025() As String
            Get
                Return ResourceManager.GetString("NameData12025", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12026() As String
            Get
                Return ResourceManager.GetString("NameData12026", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12027() As String
            Get
                Return ResourceManager.GetString("NameData12027", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12028() As String
            Get
                Return ResourceManager.GetString("NameData12028", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12029() As String
            Get
                Return ResourceManager.GetString("NameData12029", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1202A() As String
            Get
                Return ResourceManager.GetString("NameData1202A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1202B() As String
            Get
                Return ResourceManager.GetString("NameData1202B", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1202C() As String
            Get
                Return ResourceManager.GetString("NameData1202C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1202D() As String
            Get
                Return ResourceManager.GetString("NameData1202D", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1202E() As String
            Get
                Return ResourceManager.GetString("NameData1202E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1202F() As String
            Get
                Return ResourceManager.GetString("NameData1202F", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12030() As String
            Get
                Return ResourceManager.GetString("NameData12030", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12031() As String
            Get
                Return ResourceManager.GetString("NameData12031", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12032() As String
            Get
                Return ResourceManager.GetString("NameData12032", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12033() As String
            Get
                Return ResourceManager.GetString("NameData12033", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12034() As String
            Get
                Return ResourceManager.GetString("NameData12034", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12035() As String
            Get
                Return ResourceManager.GetString("NameData12035", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12036() As String
            Get
                Return ResourceManager.GetString("NameData12036", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12037() As String
            Get
                Return ResourceManager.GetString("NameData12037", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12038() As String
            Get
                Return ResourceManager.GetString("NameData12038", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12039() As String
            Get
                Return ResourceManager.GetString("NameData12039", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1203A() As String
            Get
                Return ResourceManager.GetString("NameData1203A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1203B() As String
            Get
                Return ResourceManager.GetString("NameData1203B", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1203C() As String
            Get
                Return ResourceManager.GetString("NameData1203C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1203D() As String
            Get
                Return ResourceManager.GetString("NameData1203D", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1203E() As String
            Get
                Return ResourceManager.GetString("NameData1203E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12400() As String
            Get
                Return ResourceManager.GetString("NameData12400", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12401() As String
            Get
                Return ResourceManager.GetString("NameData12401", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12402() As String
            Get
                Return ResourceManager.GetString("NameData12402", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12403() As String
            Get
                Return ResourceManager.GetString("NameData12403", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12404() As String
            Get
                Return ResourceManager.GetString("NameData12404", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12405() As String
            Get
                Return ResourceManager.GetString("NameData12405", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData12406() As String
            Get
                Return ResourceManager.GetString("NameData12406", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13000() As String
            Get
                Return ResourceManager.GetString("NameData13000", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13002() As String
            Get
                Return ResourceManager.GetString("NameData13002", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13004() As String
            Get
                Return ResourceManager.GetString("NameData13004", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13006() As String
            Get
                Return ResourceManager.GetString("NameData13006", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13008() As String
            Get
                Return ResourceManager.GetString("NameData13008", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1300A() As String
            Get
                Return ResourceManager.GetString("NameData1300A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1300C() As String
            Get
                Return ResourceManager.GetString("NameData1300C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1300E() As String
            Get
                Return ResourceManager.GetString("NameData1300E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13010() As String
            Get
                Return ResourceManager.GetString("NameData13010", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13012() As String
            Get
                Return ResourceManager.GetString("NameData13012", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13014() As String
            Get
                Return ResourceManager.GetString("NameData13014", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13016() As String
            Get
                Return ResourceManager.GetString("NameData13016", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13018() As String
            Get
                Return ResourceManager.GetString("NameData13018", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1301A() As String
            Get
                Return ResourceManager.GetString("NameData1301A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1301C() As String
            Get
                Return ResourceManager.GetString("NameData1301C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1301E() As String
            Get
                Return ResourceManager.GetString("NameData1301E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1301F() As String
            Get
                Return ResourceManager.GetString("NameData1301F", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13020() As String
            Get
                Return ResourceManager.GetString("NameData13020", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13021() As String
            Get
                Return ResourceManager.GetString("NameData13021", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13022() As String
            Get
                Return ResourceManager.GetString("NameData13022", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13023() As String
            Get
                Return ResourceManager.GetString("NameData13023", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13024() As String
            Get
                Return ResourceManager.GetString("NameData13024", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13025() As String
            Get
                Return ResourceManager.GetString("NameData13025", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13026() As String
            Get
                Return ResourceManager.GetString("NameData13026", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13027() As String
            Get
                Return ResourceManager.GetString("NameData13027", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13028() As String
            Get
                Return ResourceManager.GetString("NameData13028", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData13029() As String
            Get
                Return ResourceManager.GetString("NameData13029", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1302A() As String
            Get
                Return ResourceManager.GetString("NameData1302A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14000() As String
            Get
                Return ResourceManager.GetString("NameData14000", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14002() As String
            Get
                Return ResourceManager.GetString("NameData14002", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14004() As String
            Get
                Return ResourceManager.GetString("NameData14004", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14006() As String
            Get
                Return ResourceManager.GetString("NameData14006", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14008() As String
            Get
                Return ResourceManager.GetString("NameData14008", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1400A() As String
            Get
                Return ResourceManager.GetString("NameData1400A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1400C() As String
            Get
                Return ResourceManager.GetString("NameData1400C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1400E() As String
            Get
                Return ResourceManager.GetString("NameData1400E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14010() As String
            Get
                Return ResourceManager.GetString("NameData14010", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14012() As String
            Get
                Return ResourceManager.GetString("NameData14012", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14014() As String
            Get
                Return ResourceManager.GetString("NameData14014", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14016() As String
            Get
                Return ResourceManager.GetString("NameData14016", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14018() As String
            Get
                Return ResourceManager.GetString("NameData14018", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1401A() As String
            Get
                Return ResourceManager.GetString("NameData1401A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1401C() As String
            Get
                Return ResourceManager.GetString("NameData1401C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1401E() As String
            Get
                Return ResourceManager.GetString("NameData1401E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14020() As String
            Get
                Return ResourceManager.GetString("NameData14020", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14022() As String
            Get
                Return ResourceManager.GetString("NameData14022", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14024() As String
            Get
                Return ResourceManager.GetString("NameData14024", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14026() As String
            Get
                Return ResourceManager.GetString("NameData14026", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14028() As String
            Get
                Return ResourceManager.GetString("NameData14028", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14040() As String
            Get
                Return ResourceManager.GetString("NameData14040", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14042() As String
            Get
                Return ResourceManager.GetString("NameData14042", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14044() As String
            Get
                Return ResourceManager.GetString("NameData14044", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14046() As String
            Get
                Return ResourceManager.GetString("NameData14046", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14048() As String
            Get
                Return ResourceManager.GetString("NameData14048", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1404A() As String
            Get
                Return ResourceManager.GetString("NameData1404A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1404C() As String
            Get
                Return ResourceManager.GetString("NameData1404C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1404E() As String
            Get
                Return ResourceManager.GetString("NameData1404E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14050() As String
            Get
                Return ResourceManager.GetString("NameData14050", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14052() As String
            Get
                Return ResourceManager.GetString("NameData14052", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14054() As String
            Get
                Return ResourceManager.GetString("NameData14054", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14056() As String
            Get
                Return ResourceManager.GetString("NameData14056", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14058() As String
            Get
                Return ResourceManager.GetString("NameData14058", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1405A() As String
            Get
                Return ResourceManager.GetString("NameData1405A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1405C() As String
            Get
                Return ResourceManager.GetString("NameData1405C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1405E() As String
            Get
                Return ResourceManager.GetString("NameData1405E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14060() As String
            Get
                Return ResourceManager.GetString("NameData14060", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14062() As String
            Get
                Return ResourceManager.GetString("NameData14062", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14064() As String
            Get
                Return ResourceManager.GetString("NameData14064", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14066() As String
            Get
                Return ResourceManager.GetString("NameData14066", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14068() As String
            Get
                Return ResourceManager.GetString("NameData14068", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1406A() As String
            Get
                Return ResourceManager.GetString("NameData1406A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1406C() As String
            Get
                Return ResourceManager.GetString("NameData1406C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1406E() As String
            Get
                Return ResourceManager.GetString("NameData1406E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14070() As String
            Get
                Return ResourceManager.GetString("NameData14070", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14072() As String
            Get
                Return ResourceManager.GetString("NameData14072", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14074() As String
            Get
                Return ResourceManager.GetString("NameData14074", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14076() As String
            Get
                Return ResourceManager.GetString("NameData14076", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14100() As String
            Get
                Return ResourceManager.GetString("NameData14100", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14102() As String
            Get
                Return ResourceManager.GetString("NameData14102", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14104() As String
            Get
                Return ResourceManager.GetString("NameData14104", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14106() As String
            Get
                Return ResourceManager.GetString("NameData14106", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14108() As String
            Get
                Return ResourceManager.GetString("NameData14108", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1410A() As String
            Get
                Return ResourceManager.GetString("NameData1410A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1410C() As String
            Get
                Return ResourceManager.GetString("NameData1410C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1410E() As String
            Get
                Return ResourceManager.GetString("NameData1410E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14110() As String
            Get
                Return ResourceManager.GetString("NameData14110", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14112() As String
            Get
                Return ResourceManager.GetString("NameData14112", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14114() As String
            Get
                Return ResourceManager.GetString("NameData14114", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14116() As String
            Get
                Return ResourceManager.GetString("NameData14116", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14118() As String
            Get
                Return ResourceManager.GetString("NameData14118", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1411A() As String
            Get
                Return ResourceManager.GetString("NameData1411A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1411C() As String
            Get
                Return ResourceManager.GetString("NameData1411C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1411E() As String
            Get
                Return ResourceManager.GetString("NameData1411E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14120() As String
            Get
                Return ResourceManager.GetString("NameData14120", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14122() As String
            Get
                Return ResourceManager.GetString("NameData14122", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14124() As String
            Get
                Return ResourceManager.GetString("NameData14124", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14126() As String
            Get
                Return ResourceManager.GetString("NameData14126", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14128() As String
            Get
                Return ResourceManager.GetString("NameData14128", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1412A() As String
            Get
                Return ResourceManager.GetString("NameData1412A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14140() As String
            Get
                Return ResourceManager.GetString("NameData14140", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14142() As String
            Get
                Return ResourceManager.GetString("NameData14142", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14144() As String
            Get
                Return ResourceManager.GetString("NameData14144", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14146() As String
            Get
                Return ResourceManager.GetString("NameData14146", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14148() As String
            Get
                Return ResourceManager.GetString("NameData14148", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1414A() As String
            Get
                Return ResourceManager.GetString("NameData1414A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1414C() As String
            Get
                Return ResourceManager.GetString("NameData1414C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1414E() As String
            Get
                Return ResourceManager.GetString("NameData1414E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14150() As String
            Get
                Return ResourceManager.GetString("NameData14150", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14152() As String
            Get
                Return ResourceManager.GetString("NameData14152", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14154() As String
            Get
                Return ResourceManager.GetString("NameData14154", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14156() As String
            Get
                Return ResourceManager.GetString("NameData14156", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14158() As String
            Get
                Return ResourceManager.GetString("NameData14158", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1415A() As String
            Get
                Return ResourceManager.GetString("NameData1415A", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1415C() As String
            Get
                Return ResourceManager.GetString("NameData1415C", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData1415E() As String
            Get
                Return ResourceManager.GetString("NameData1415E", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14160() As String
            Get
                Return ResourceManager.GetString("NameData14160", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData14162() As String
            Get
                Return ResourceManager.GetString("NameData14162", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C0() As String
            Get
                Return ResourceManager.GetString("NameData141C0", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C1() As String
            Get
                Return ResourceManager.GetString("NameData141C1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C2() As String
            Get
                Return ResourceManager.GetString("NameData141C2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C3() As String
            Get
                Return ResourceManager.GetString("NameData141C3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C4() As String
            Get
                Return ResourceManager.GetString("NameData141C4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C5() As String
            Get
                Return ResourceManager.GetString("NameData141C5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C6() As String
            Get
                Return ResourceManager.GetString("NameData141C6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C7() As String
            Get
                Return ResourceManager.GetString("NameData141C7", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C8() As String
            Get
                Return ResourceManager.GetString("NameData141C8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141C9() As String
            Get
                Return ResourceManager.GetString("NameData141C9", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141CA() As String
            Get
                Return ResourceManager.GetString("NameData141CA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141CB() As String
            Get
                Return ResourceManager.GetString("NameData141CB", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141CC() As String
            Get
                Return ResourceManager.GetString("NameData141CC", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141CD() As String
            Get
                Return ResourceManager.GetString("NameData141CD", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141CE() As String
            Get
                Return ResourceManager.GetString("NameData141CE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141CF() As String
            Get
                Return ResourceManager.GetString("NameData141CF", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D0() As String
            Get
                Return ResourceManager.GetString("NameData141D0", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D1() As String
            Get
                Return ResourceManager.GetString("NameData141D1", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D2() As String
            Get
                Return ResourceManager.GetString("NameData141D2", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D3() As String
            Get
                Return ResourceManager.GetString("NameData141D3", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D4() As String
            Get
                Return ResourceManager.GetString("NameData141D4", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D5() As String
            Get
                Return ResourceManager.GetString("NameData141D5", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D6() As String
            Get
                Return ResourceManager.GetString("NameData141D6", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D7() As String
            Get
                Return ResourceManager.GetString("NameData141D7", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D8() As String
            Get
                Return ResourceManager.GetString("NameData141D8", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141D9() As String
            Get
                Return ResourceManager.GetString("NameData141D9", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141DA() As String
            Get
                Return ResourceManager.GetString("NameData141DA", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141DB() As String
            Get
                Return ResourceManager.GetString("NameData141DB", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141DC() As String
            Get
                Return ResourceManager.GetString("NameData141DC", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property NameData141DD() As String
            Get
                Return ResourceManager.GetString("NameData141DD", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
