Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Public Module Resources
        
        '''<summary>
        '''  PntMinMax00000 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00000() As String
            Get
                Return ResourceManager.GetString("PntMinMax00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00001() As String
            Get
                Return ResourceManager.GetString("PntMinMax00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00002() As String
            Get
                Return ResourceManager.GetString("PntMinMax00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00003 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00003() As String
            Get
                Return ResourceManager.GetString("PntMinMax00003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00004 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00004() As String
            Get
                Return ResourceManager.GetString("PntMinMax00004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00005 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00005() As String
            Get
                Return ResourceManager.GetString("PntMinMax00005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00006() As String
            Get
                Return ResourceManager.GetString("PntMinMax00006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00007 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00007() As String
            Get
                Return ResourceManager.GetString("PntMinMax00007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00008() As String
            Get
                Return ResourceManager.GetString("PntMinMax00008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00009 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00009() As String
            Get
                Return ResourceManager.GetString("PntMinMax00009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00010 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00010() As String
            Get
                Return ResourceManager.GetString("PntMinMax00010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00011 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00011() As String
            Get
                Return ResourceManager.GetString("PntMinMax00011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00012 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00012() As String
            Get
                Return ResourceManager.GetString("PntMinMax00012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00013 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00013() As String
            Get
                Return ResourceManager.GetString("PntMinMax00013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00014 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00014() As String
            Get
                Return ResourceManager.GetString("PntMinMax00014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00015 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00015() As String
            Get
                Return ResourceManager.GetString("PntMinMax00015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00016 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00016() As String
            Get
                Return ResourceManager.GetString("PntMinMax00016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00017 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00017() As String
            Get
                Return ResourceManager.GetString("PntMinMax00017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00018 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00018() As String
            Get
                Return ResourceManager.GetString("PntMinMax00018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00019 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00019() As String
            Get
                Return ResourceManager.GetString("PntMinMax00019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntMinMax00020 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntMinMax00020() As String
            Get
                Return ResourceManager.GetString("PntMinMax00020", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00000 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00000() As String
            Get
                Return ResourceManager.GetString("PntStr00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00001() As String
            Get
                Return ResourceManager.GetString("PntStr00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00002() As String
            Get
                Return ResourceManager.GetString("PntStr00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00003 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00003() As String
            Get
                Return ResourceManager.GetString("PntStr00003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00004 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00004() As String
            Get
                Return ResourceManager.GetString("PntStr00004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00005 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00005() As String
            Get
                Return ResourceManager.GetString("PntStr00005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00006() As String
            Get
                Return ResourceManager.GetString("PntStr00006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00007 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00007() As String
            Get
                Return ResourceManager.GetString("PntStr00007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00008() As String
            Get
                Return ResourceManager.GetString("PntStr00008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00009 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00009() As String
            Get
                Return ResourceManager.GetString("PntStr00009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00010 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00010() As String
            Get
                Return ResourceManager.GetString("PntStr00010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr00011 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr00011() As String
            Get
                Return ResourceManager.GetString("PntStr00011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02001() As String
            Get
                Return ResourceManager.GetString("pntstr02001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02002() As String
            Get
                Return ResourceManager.GetString("pntstr02002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02003 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02003() As String
            Get
                Return ResourceManager.GetString("pntstr02003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02004 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02004() As String
            Get
                Return ResourceManager.GetString("pntstr02004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02005 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02005() As String
            Get
                Return ResourceManager.GetString("pntstr02005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02006() As String
            Get
                Return ResourceManager.GetString("pntstr02006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02007 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02007() As String
            Get
                Return ResourceManager.GetString("pntstr02007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02008() As String
            Get
                Return ResourceManager.GetString("pntstr02008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02009 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02009() As String
            Get
                Return ResourceManager.GetString("pntstr02009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02010 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02010() As String
            Get
                Return ResourceManager.GetString("pntstr02010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02011 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02011() As String
            Get
                Return ResourceManager.GetString("pntstr02011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02012 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02012() As String
            Get
                Return ResourceManager.GetString("pntstr02012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02013 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02013() As String
            Get
                Return ResourceManager.GetString("pntstr02013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02014 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02014() As String
            Get
                Return ResourceManager.GetString("pntstr02014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02015 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02015() As String
            Get
                Return ResourceManager.GetString("pntstr02015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02016 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02016() As String
            Get
                Return ResourceManager.GetString("pntstr02016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02017 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02017() As String
            Get
                Return ResourceManager.GetString("pntstr02017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02018 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02018() As String
            Get
                Return ResourceManager.GetString("pntstr02018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02019 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02019() As String
            Get
                Return ResourceManager.GetString("pntstr02019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr02020 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr02020() As String
            Get
                Return ResourceManager.GetString("pntstr02020", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10000 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10000() As String
            Get
                Return ResourceManager.GetString("PntStr10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10001() As String
            Get
                Return ResourceManager.GetString("PntStr10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10002() As String
            Get
                Return ResourceManager.GetString("PntStr10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10003 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10003() As String
            Get
                Return ResourceManager.GetString("PntStr10003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10004 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10004() As String
            Get
                Return ResourceManager.GetString("PntStr10004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10005 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10005() As String
            Get
                Return ResourceManager.GetString("PntStr10005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10006() As String
            Get
                Return ResourceManager.GetString("PntStr10006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10007 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10007() As String
            Get
                Return ResourceManager.GetString("PntStr10007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10008() As String
            Get
                Return ResourceManager.GetString("PntStr10008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10009 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10009() As String
            Get
                Return ResourceManager.GetString("PntStr10009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10010 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10010() As String
            Get
                Return ResourceManager.GetString("PntStr10010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntStr10011 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntStr10011() As String
            Get
                Return ResourceManager.GetString("PntStr10011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12001() As String
            Get
                Return ResourceManager.GetString("pntstr12001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12002() As String
            Get
                Return ResourceManager.GetString("pntstr12002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12003 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12003() As String
            Get
                Return ResourceManager.GetString("pntstr12003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12004 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12004() As String
            Get
                Return ResourceManager.GetString("pntstr12004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12005 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12005() As String
            Get
                Return ResourceManager.GetString("pntstr12005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12006() As String
            Get
                Return ResourceManager.GetString("pntstr12006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12007 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12007() As String
            Get
                Return ResourceManager.GetString("pntstr12007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12008() As String
            Get
                Return ResourceManager.GetString("pntstr12008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12009 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12009() As String
            Get
                Return ResourceManager.GetString("pntstr12009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12010 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12010() As String
            Get
                Return ResourceManager.GetString("pntstr12010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12011 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12011() As String
            Get
                Return ResourceManager.GetString("pntstr12011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12012 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12012() As String
            Get
                Return ResourceManager.GetString("pntstr12012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12013 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12013() As String
            Get
                Return ResourceManager.GetString("pntstr12013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12014 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12014() As String
            Get
                Return ResourceManager.GetString("pntstr12014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12015 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12015() As String
            Get
                Return ResourceManager.GetString("pntstr12015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12016 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12016() As String
            Get
                Return ResourceManager.GetString("pntstr12016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12017 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12017() As String
            Get
                Return ResourceManager.GetString("pntstr12017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12018 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12018() As String
            Get
                Return ResourceManager.GetString("pntstr12018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12019 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12019() As String
            Get
                Return ResourceManager.GetString("pntstr12019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  pntstr12020 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property pntstr12020() As String
            Get
                Return ResourceManager.GetString("pntstr12020", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00000 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00000() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00001() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00002() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00100 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00100() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00100", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00101 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00101() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00101", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00102 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00102() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00102", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00103 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00103() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00103", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00104 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00104() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00104", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00105 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00105() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00105", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00106 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00106() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00106", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb00107 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb00107() As String
            Get
                Return ResourceManager.GetString("PntTblCmb00107", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10000 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10000() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10001() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10002() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10100 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10100() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10100", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10101 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10101() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10101", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10102 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10102() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10102", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10103 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10103() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10103", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10104 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10104() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10104", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10105 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10105() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10105", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10106 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10106() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10106", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PntTblCmb10107 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PntTblCmb10107() As String
            Get
                Return ResourceManager.GetString("PntTblCmb10107", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00006() As String
            Get
                Return ResourceManager.GetString("PrmBtn00006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00008() As String
            Get
                Return ResourceManager.GetString("PrmBtn00008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00013 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00013() As String
            Get
                Return ResourceManager.GetString("PrmBtn00013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00017 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00017() As String
            Get
                Return ResourceManager.GetString("PrmBtn00017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00213 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00213() As String
            Get
                Return ResourceManager.GetString("PrmBtn00213", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00214 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00214() As String
            Get
                Return ResourceManager.GetString("PrmBtn00214", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00413 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00413() As String
            Get
                Return ResourceManager.GetString("PrmBtn00413", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn00419 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn00419() As String
            Get
                Return ResourceManager.GetString("PrmBtn00419", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10006() As String
            Get
                Return ResourceManager.GetString("PrmBtn10006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10008() As String
            Get
                Return ResourceManager.GetString("PrmBtn10008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10013 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10013() As String
            Get
                Return ResourceManager.GetString("PrmBtn10013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10017 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10017() As String
            Get
                Return ResourceManager.GetString("PrmBtn10017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10213 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10213() As String
            Get
                Return ResourceManager.GetString("PrmBtn10213", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10214 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10214() As String
            Get
                Return ResourceManager.GetString("PrmBtn10214", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10413 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10413() As String
            Get
                Return ResourceManager.GetString("PrmBtn10413", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmBtn10419 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmBtn10419() As String
            Get
                Return ResourceManager.GetString("PrmBtn10419", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00000 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00000() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00001 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00001() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00002 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00002() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00003 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00003() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00004 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00004() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00005 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00005() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00006 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00006() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00007 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00007() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00008 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00008() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00009 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00009() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00010 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00010() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00011 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00011() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00012 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00012() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00013 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00013() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00014 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00014() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00015 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00015() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00016 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00016() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00017 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00017() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00018 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00018() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00019 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00019() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00020 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00020() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00020", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00100 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00100() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00100", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00101 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00101() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00101", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00102 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00102() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00102", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00103 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00103() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00103", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00104 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00104() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00104", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00105 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00105() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00105", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00106 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00106() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00106", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00107 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00107() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00107", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00108 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00108() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00108", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00109 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00109() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00109", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00110 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00110() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00110", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00111 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00111() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00111", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00112 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00112() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00112", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00113 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00113() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00113", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00114 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00114() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00114", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00115 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00115() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00115", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00116 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00116() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00116", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00117 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00117() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00117", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00118 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00118() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00118", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00119 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00119() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00119", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00120 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00120() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00120", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00121 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00121() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00121", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00122 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00122() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00122", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00123 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00123() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00123", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00124 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00124() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00124", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00125 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00125() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00125", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00126 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00126() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00126", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00127 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00127() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00127", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00200 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00200() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00200", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00201 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00201() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00201", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00202 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00202() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00202", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00203 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00203() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00203", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00204 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00204() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00204", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00205 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00205() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00205", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00206 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00206() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00206", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00207 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00207() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00207", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00208 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00208() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00208", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00209 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00209() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00209", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00210 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00210() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00210", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00211 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00211() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00211", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00212 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00212() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00212", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00213 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00213() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00213", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00214 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00214() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00214", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00215 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00215() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00215", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00216 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00216() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00216", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00217 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00217() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00217", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00218 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00218() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00218", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00219 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00219() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00219", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00220 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00220() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00220", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00221 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00221() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00221", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00300 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00300() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00300", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00301 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00301() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00301", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00302 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00302() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00302", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00303 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00303() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00303", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00304 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00304() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00304", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00305 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00305() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00305", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00306 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00306() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00306", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00307 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00307() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00307", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00308 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00308() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00308", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00309 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00309() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00309", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00310 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00310() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00310", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00311 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00311() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00311", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00312 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00312() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00312", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00313 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00313() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00313", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00314 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00314() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00314", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00315 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00315() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00315", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00400 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00400() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00400", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00401 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00401() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00401", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00402 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00402() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00402", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00403 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00403() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00403", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00404 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00404() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00404", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00405 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00405() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00405", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00406 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00406() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00406", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00407 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00407() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00407", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00408 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00408() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00408", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00409 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00409() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00409", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00410 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00410() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00410", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00411 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00411() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00411", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00412 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00412() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00412", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00413 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00413() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00413", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00414 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00414() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00414", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00415 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00415() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00415", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00416 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00416() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00416", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00417 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00417() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00417", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00418 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00418() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00418", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00419 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00419() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00419", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00420 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00420() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00420", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00421 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00421() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00421", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00422 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00422() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00422", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00423 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00423() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00423", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00424 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00424() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00424", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00425 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00425() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00425", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PrmDetailN00426 ‚Μ•Τ‚π’T‚·B
        '''</summary>
        Public ReadOnly Property PrmDetailN00426() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00426", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
