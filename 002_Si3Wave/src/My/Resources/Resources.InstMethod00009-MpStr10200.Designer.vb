Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  変換する文字列を検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Public Partial Module Resources

        Public ReadOnly Property InstMethod00009() As String
            Get
                Return ResourceManager.GetString("InstMethod00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10000() As String
            Get
                Return ResourceManager.GetString("InstMethod10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10001() As String
            Get
                Return ResourceManager.GetString("InstMethod10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10002() As String
            Get
                Return ResourceManager.GetString("InstMethod10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10003() As String
            Get
                Return ResourceManager.GetString("InstMethod10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10004() As String
            Get
                Return ResourceManager.GetString("InstMethod10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10005() As String
            Get
                Return ResourceManager.GetString("InstMethod10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10006() As String
            Get
                Return ResourceManager.GetString("InstMethod10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10007() As String
            Get
                Return ResourceManager.GetString("InstMethod10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10008() As String
            Get
                Return ResourceManager.GetString("InstMethod10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod10009() As String
            Get
                Return ResourceManager.GetString("InstMethod10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IOLogic00000() As String
            Get
                Return ResourceManager.GetString("IOLogic00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IOLogic00001() As String
            Get
                Return ResourceManager.GetString("IOLogic00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IOLogic00002() As String
            Get
                Return ResourceManager.GetString("IOLogic00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IOLogic10000() As String
            Get
                Return ResourceManager.GetString("IOLogic10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IOLogic10001() As String
            Get
                Return ResourceManager.GetString("IOLogic10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property IOLogic10002() As String
            Get
                Return ResourceManager.GetString("IOLogic10002", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  型 System.Byte[] のローカライズされたリソースを検索します。
        '''</summary>
        Public ReadOnly Property LCALLIG() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LCALLIG", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        Public ReadOnly Property MailStr00000() As String
            Get
                Return ResourceManager.GetString("MailStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MailStr00001() As String
            Get
                Return ResourceManager.GetString("MailStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MailStr10000() As String
            Get
                Return ResourceManager.GetString("MailStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MailStr10001() As String
            Get
                Return ResourceManager.GetString("MailStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu01000() As String
            Get
                Return ResourceManager.GetString("MdiMenu01000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu01002() As String
            Get
                Return ResourceManager.GetString("MdiMenu01002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu01003() As String
            Get
                Return ResourceManager.GetString("MdiMenu01003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu01004() As String
            Get
                Return ResourceManager.GetString("MdiMenu01004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu01005() As String
            Get
                Return ResourceManager.GetString("MdiMenu01005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu02000() As String
            Get
                Return ResourceManager.GetString("MdiMenu02000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu02001() As String
            Get
                Return ResourceManager.GetString("MdiMenu02001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu02002() As String
            Get
                Return ResourceManager.GetString("MdiMenu02002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu11000() As String
            Get
                Return ResourceManager.GetString("MdiMenu11000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu11002() As String
            Get
                Return ResourceManager.GetString("MdiMenu11002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu11003() As String
            Get
                Return ResourceManager.GetString("MdiMenu11003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu11004() As String
            Get
                Return ResourceManager.GetString("MdiMenu11004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu11005() As String
            Get
                Return ResourceManager.GetString("MdiMenu11005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu12000() As String
            Get
                Return ResourceManager.GetString("MdiMenu12000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu12001() As String
            Get
                Return ResourceManager.GetString("MdiMenu12001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiMenu12002() As String
            Get
                Return ResourceManager.GetString("MdiMenu12002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiStr00000() As String
            Get
                Return ResourceManager.GetString("MdiStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiStr00001() As String
            Get
                Return ResourceManager.GetString("MdiStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiStr10000() As String
            Get
                Return ResourceManager.GetString("MdiStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MdiStr10001() As String
            Get
                Return ResourceManager.GetString("MdiStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00000() As String
            Get
                Return ResourceManager.GetString("MesStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00001() As String
            Get
                Return ResourceManager.GetString("MesStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00002() As String
            Get
                Return ResourceManager.GetString("MesStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00003() As String
            Get
                Return ResourceManager.GetString("MesStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00004() As String
            Get
                Return ResourceManager.GetString("MesStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00005() As String
            Get
                Return ResourceManager.GetString("MesStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00006() As String
            Get
                Return ResourceManager.GetString("MesStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00007() As String
            Get
                Return ResourceManager.GetString("MesStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00008() As String
            Get
                Return ResourceManager.GetString("MesStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00009() As String
            Get
                Return ResourceManager.GetString("MesStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00010() As String
            Get
                Return ResourceManager.GetString("MesStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00011() As String
            Get
                Return ResourceManager.GetString("MesStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00012() As String
            Get
                Return ResourceManager.GetString("MesStr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00013() As String
            Get
                Return ResourceManager.GetString("MesStr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00014() As String
            Get
                Return ResourceManager.GetString("MesStr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00015() As String
            Get
                Return ResourceManager.GetString("MesStr00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00016() As String
            Get
                Return ResourceManager.GetString("MesStr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00017() As String
            Get
                Return ResourceManager.GetString("MesStr00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00018() As String
            Get
                Return ResourceManager.GetString("MesStr00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00019() As String
            Get
                Return ResourceManager.GetString("MesStr00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00020() As String
            Get
                Return ResourceManager.GetString("MesStr00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00021() As String
            Get
                Return ResourceManager.GetString("MesStr00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00022() As String
            Get
                Return ResourceManager.GetString("MesStr00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00023() As String
            Get
                Return ResourceManager.GetString("MesStr00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00024() As String
            Get
                Return ResourceManager.GetString("MesStr00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00025() As String
            Get
                Return ResourceManager.GetString("MesStr00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr00026() As String
            Get
                Return ResourceManager.GetString("MesStr00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10000() As String
            Get
                Return ResourceManager.GetString("MesStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10001() As String
            Get
                Return ResourceManager.GetString("MesStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10002() As String
            Get
                Return ResourceManager.GetString("MesStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10003() As String
            Get
                Return ResourceManager.GetString("MesStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10004() As String
            Get
                Return ResourceManager.GetString("MesStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10005() As String
            Get
                Return ResourceManager.GetString("MesStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10006() As String
            Get
                Return ResourceManager.GetString("MesStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10007() As String
            Get
                Return ResourceManager.GetString("MesStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10008() As String
            Get
                Return ResourceManager.GetString("MesStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10009() As String
            Get
                Return ResourceManager.GetString("MesStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10010() As String
            Get
                Return ResourceManager.GetString("MesStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10011() As String
            Get
                Return ResourceManager.GetString("MesStr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10012() As String
            Get
                Return ResourceManager.GetString("MesStr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10013() As String
            Get
                Return ResourceManager.GetString("MesStr10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10014() As String
            Get
                Return ResourceManager.GetString("MesStr10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10015() As String
            Get
                Return ResourceManager.GetString("MesStr10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10016() As String
            Get
                Return ResourceManager.GetString("MesStr10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10017() As String
            Get
                Return ResourceManager.GetString("MesStr10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10018() As String
            Get
                Return ResourceManager.GetString("MesStr10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10019() As String
            Get
                Return ResourceManager.GetString("MesStr10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10020() As String
            Get
                Return ResourceManager.GetString("MesStr10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10021() As String
            Get
                Return ResourceManager.GetString("MesStr10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10022() As String
            Get
                Return ResourceManager.GetString("MesStr10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10023() As String
            Get
                Return ResourceManager.GetString("MesStr10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10024() As String
            Get
                Return ResourceManager.GetString("MesStr10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10025() As String
            Get
                Return ResourceManager.GetString("MesStr10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MesStr10026() As String
            Get
                Return ResourceManager.GetString("MesStr10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinFile00000() As String
            Get
                Return ResourceManager.GetString("MonSinFile00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinFile00001() As String
            Get
                Return ResourceManager.GetString("MonSinFile00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinFile10000() As String
            Get
                Return ResourceManager.GetString("MonSinFile10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinFile10001() As String
            Get
                Return ResourceManager.GetString("MonSinFile10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00000() As String
            Get
                Return ResourceManager.GetString("MonSinStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00001() As String
            Get
                Return ResourceManager.GetString("MonSinStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00002() As String
            Get
                Return ResourceManager.GetString("MonSinStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00003() As String
            Get
                Return ResourceManager.GetString("MonSinStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00004() As String
            Get
                Return ResourceManager.GetString("MonSinStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00005() As String
            Get
                Return ResourceManager.GetString("MonSinStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00006() As String
            Get
                Return ResourceManager.GetString("MonSinStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00007() As String
            Get
                Return ResourceManager.GetString("MonSinStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr00008() As String
            Get
                Return ResourceManager.GetString("MonSinStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10000() As String
            Get
                Return ResourceManager.GetString("MonSinStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10001() As String
            Get
                Return ResourceManager.GetString("MonSinStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10002() As String
            Get
                Return ResourceManager.GetString("MonSinStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10003() As String
            Get
                Return ResourceManager.GetString("MonSinStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10004() As String
            Get
                Return ResourceManager.GetString("MonSinStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10005() As String
            Get
                Return ResourceManager.GetString("MonSinStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10006() As String
            Get
                Return ResourceManager.GetString("MonSinStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10007() As String
            Get
                Return ResourceManager.GetString("MonSinStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MonSinStr10008() As String
            Get
                Return ResourceManager.GetString("MonSinStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00000() As String
            Get
                Return ResourceManager.GetString("monstr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00001() As String
            Get
                Return ResourceManager.GetString("monstr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00002() As String
            Get
                Return ResourceManager.GetString("monstr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00003() As String
            Get
                Return ResourceManager.GetString("monstr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00101() As String
            Get
                Return ResourceManager.GetString("monstr00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00102() As String
            Get
                Return ResourceManager.GetString("monstr00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00103() As String
            Get
                Return ResourceManager.GetString("monstr00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00104() As String
            Get
                Return ResourceManager.GetString("monstr00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00105() As String
            Get
                Return ResourceManager.GetString("monstr00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00106() As String
            Get
                Return ResourceManager.GetString("monstr00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00107() As String
            Get
                Return ResourceManager.GetString("monstr00107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr00108() As String
            Get
                Return ResourceManager.GetString("monstr00108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09000() As String
            Get
                Return ResourceManager.GetString("monstr09000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09200() As String
            Get
                Return ResourceManager.GetString("monstr09200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09201() As String
            Get
                Return ResourceManager.GetString("monstr09201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09202() As String
            Get
                Return ResourceManager.GetString("monstr09202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09203() As String
            Get
                Return ResourceManager.GetString("monstr09203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09204() As String
            Get
                Return ResourceManager.GetString("monstr09204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09205() As String
            Get
                Return ResourceManager.GetString("monstr09205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09206() As String
            Get
                Return ResourceManager.GetString("monstr09206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09207() As String
            Get
                Return ResourceManager.GetString("monstr09207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09208() As String
            Get
                Return ResourceManager.GetString("monstr09208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09209() As String
            Get
                Return ResourceManager.GetString("monstr09209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09210() As String
            Get
                Return ResourceManager.GetString("monstr09210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09211() As String
            Get
                Return ResourceManager.GetString("monstr09211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09212() As String
            Get
                Return ResourceManager.GetString("monstr09212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09213() As String
            Get
                Return ResourceManager.GetString("monstr09213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09214() As String
            Get
                Return ResourceManager.GetString("monstr09214", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09215() As String
            Get
                Return ResourceManager.GetString("monstr09215", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09216() As String
            Get
                Return ResourceManager.GetString("monstr09216", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09217() As String
            Get
                Return ResourceManager.GetString("monstr09217", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09218() As String
            Get
                Return ResourceManager.GetString("monstr09218", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09219() As String
            Get
                Return ResourceManager.GetString("monstr09219", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09220() As String
            Get
                Return ResourceManager.GetString("monstr09220", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09221() As String
            Get
                Return ResourceManager.GetString("monstr09221", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09222() As String
            Get
                Return ResourceManager.GetString("monstr09222", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09223() As String
            Get
                Return ResourceManager.GetString("monstr09223", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09224() As String
            Get
                Return ResourceManager.GetString("monstr09224", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09225() As String
            Get
                Return ResourceManager.GetString("monstr09225", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09226() As String
            Get
                Return ResourceManager.GetString("monstr09226", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09227() As String
            Get
                Return ResourceManager.GetString("monstr09227", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09228() As String
            Get
                Return ResourceManager.GetString("monstr09228", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09229() As String
            Get
                Return ResourceManager.GetString("monstr09229", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09230() As String
            Get
                Return ResourceManager.GetString("monstr09230", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr09231() As String
            Get
                Return ResourceManager.GetString("monstr09231", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10000() As String
            Get
                Return ResourceManager.GetString("monstr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10001() As String
            Get
                Return ResourceManager.GetString("monstr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10002() As String
            Get
                Return ResourceManager.GetString("monstr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10003() As String
            Get
                Return ResourceManager.GetString("monstr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10101() As String
            Get
                Return ResourceManager.GetString("monstr10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10102() As String
            Get
                Return ResourceManager.GetString("monstr10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10103() As String
            Get
                Return ResourceManager.GetString("monstr10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10104() As String
            Get
                Return ResourceManager.GetString("monstr10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10105() As String
            Get
                Return ResourceManager.GetString("monstr10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10106() As String
            Get
                Return ResourceManager.GetString("monstr10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10107() As String
            Get
                Return ResourceManager.GetString("monstr10107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr10108() As String
            Get
                Return ResourceManager.GetString("monstr10108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19000() As String
            Get
                Return ResourceManager.GetString("monstr19000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19200() As String
            Get
                Return ResourceManager.GetString("monstr19200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19201() As String
            Get
                Return ResourceManager.GetString("monstr19201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19202() As String
            Get
                Return ResourceManager.GetString("monstr19202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19203() As String
            Get
                Return ResourceManager.GetString("monstr19203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19204() As String
            Get
                Return ResourceManager.GetString("monstr19204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19205() As String
            Get
                Return ResourceManager.GetString("monstr19205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19206() As String
            Get
                Return ResourceManager.GetString("monstr19206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19207() As String
            Get
                Return ResourceManager.GetString("monstr19207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19208() As String
            Get
                Return ResourceManager.GetString("monstr19208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19209() As String
            Get
                Return ResourceManager.GetString("monstr19209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19210() As String
            Get
                Return ResourceManager.GetString("monstr19210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19211() As String
            Get
                Return ResourceManager.GetString("monstr19211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19212() As String
            Get
                Return ResourceManager.GetString("monstr19212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19213() As String
            Get
                Return ResourceManager.GetString("monstr19213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19214() As String
            Get
                Return ResourceManager.GetString("monstr19214", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19215() As String
            Get
                Return ResourceManager.GetString("monstr19215", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19216() As String
            Get
                Return ResourceManager.GetString("monstr19216", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19217() As String
            Get
                Return ResourceManager.GetString("monstr19217", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19218() As String
            Get
                Return ResourceManager.GetString("monstr19218", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19219() As String
            Get
                Return ResourceManager.GetString("monstr19219", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19220() As String
            Get
                Return ResourceManager.GetString("monstr19220", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19221() As String
            Get
                Return ResourceManager.GetString("monstr19221", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19222() As String
            Get
                Return ResourceManager.GetString("monstr19222", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19223() As String
            Get
                Return ResourceManager.GetString("monstr19223", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19224() As String
            Get
                Return ResourceManager.GetString("monstr19224", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19225() As String
            Get
                Return ResourceManager.GetString("monstr19225", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19226() As String
            Get
                Return ResourceManager.GetString("monstr19226", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19227() As String
            Get
                Return ResourceManager.GetString("monstr19227", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19228() As String
            Get
                Return ResourceManager.GetString("monstr19228", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19229() As String
            Get
                Return ResourceManager.GetString("monstr19229", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19230() As String
            Get
                Return ResourceManager.GetString("monstr19230", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property monstr19231() As String
            Get
                Return ResourceManager.GetString("monstr19231", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00000() As String
            Get
                Return ResourceManager.GetString("MprmStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00001() As String
            Get
                Return ResourceManager.GetString("MprmStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00002() As String
            Get
                Return ResourceManager.GetString("MprmStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00003() As String
            Get
                Return ResourceManager.GetString("MprmStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00004() As String
            Get
                Return ResourceManager.GetString("MprmStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00005() As String
            Get
                Return ResourceManager.GetString("MprmStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr00006() As String
            Get
                Return ResourceManager.GetString("MprmStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10000() As String
            Get
                Return ResourceManager.GetString("MprmStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10001() As String
            Get
                Return ResourceManager.GetString("MprmStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10002() As String
            Get
                Return ResourceManager.GetString("MprmStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10003() As String
            Get
                Return ResourceManager.GetString("MprmStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10004() As String
            Get
                Return ResourceManager.GetString("MprmStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10005() As String
            Get
                Return ResourceManager.GetString("MprmStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MprmStr10006() As String
            Get
                Return ResourceManager.GetString("MprmStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00001() As String
            Get
                Return ResourceManager.GetString("MpStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00100() As String
            Get
                Return ResourceManager.GetString("MpStr00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00101() As String
            Get
                Return ResourceManager.GetString("MpStr00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00102() As String
            Get
                Return ResourceManager.GetString("MpStr00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00103() As String
            Get
                Return ResourceManager.GetString("MpStr00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00104() As String
            Get
                Return ResourceManager.GetString("MpStr00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00200() As String
            Get
                Return ResourceManager.GetString("MpStr00200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00201() As String
            Get
                Return ResourceManager.GetString("MpStr00201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00202() As String
            Get
                Return ResourceManager.GetString("MpStr00202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00203() As String
            Get
                Return ResourceManager.GetString("MpStr00203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00204() As String
            Get
                Return ResourceManager.GetString("MpStr00204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00300() As String
            Get
                Return ResourceManager.GetString("MpStr00300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00301() As String
            Get
                Return ResourceManager.GetString("MpStr00301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00500() As String
            Get
                Return ResourceManager.GetString("MpStr00500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00501() As String
            Get
                Return ResourceManager.GetString("MpStr00501", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00502() As String
            Get
                Return ResourceManager.GetString("MpStr00502", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00503() As String
            Get
                Return ResourceManager.GetString("MpStr00503", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00504() As String
            Get
                Return ResourceManager.GetString("MpStr00504", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00505() As String
            Get
                Return ResourceManager.GetString("MpStr00505", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00506() As String
            Get
                Return ResourceManager.GetString("MpStr00506", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00507() As String
            Get
                Return ResourceManager.GetString("MpStr00507", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00508() As String
            Get
                Return ResourceManager.GetString("MpStr00508", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00509() As String
            Get
                Return ResourceManager.GetString("MpStr00509", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00510() As String
            Get
                Return ResourceManager.GetString("MpStr00510", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00511() As String
            Get
                Return ResourceManager.GetString("MpStr00511", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr00512() As String
            Get
                Return ResourceManager.GetString("MpStr00512", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10001() As String
            Get
                Return ResourceManager.GetString("MpStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10100() As String
            Get
                Return ResourceManager.GetString("MpStr10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10101() As String
            Get
                Return ResourceManager.GetString("MpStr10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10102() As String
            Get
                Return ResourceManager.GetString("MpStr10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10103() As String
            Get
                Return ResourceManager.GetString("MpStr10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10104() As String
            Get
                Return ResourceManager.GetString("MpStr10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10200() As String
            Get
                Return ResourceManager.GetString("MpStr10200", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
