Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property DrModelStr00000() As String
            Get
                Return ResourceManager.GetString("DrModelStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr00001() As String
            Get
                Return ResourceManager.GetString("DrModelStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr00002() As String
            Get
                Return ResourceManager.GetString("DrModelStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr00003() As String
            Get
                Return ResourceManager.GetString("DrModelStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr10000() As String
            Get
                Return ResourceManager.GetString("DrModelStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr10001() As String
            Get
                Return ResourceManager.GetString("DrModelStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr10002() As String
            Get
                Return ResourceManager.GetString("DrModelStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrModelStr10003() As String
            Get
                Return ResourceManager.GetString("DrModelStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr00000() As String
            Get
                Return ResourceManager.GetString("DrNameStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr00001() As String
            Get
                Return ResourceManager.GetString("DrNameStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr00002() As String
            Get
                Return ResourceManager.GetString("DrNameStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr00003() As String
            Get
                Return ResourceManager.GetString("DrNameStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr00004() As String
            Get
                Return ResourceManager.GetString("DrNameStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr00005() As String
            Get
                Return ResourceManager.GetString("DrNameStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr10000() As String
            Get
                Return ResourceManager.GetString("DrNameStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr10001() As String
            Get
                Return ResourceManager.GetString("DrNameStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr10002() As String
            Get
                Return ResourceManager.GetString("DrNameStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr10003() As String
            Get
                Return ResourceManager.GetString("DrNameStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr10004() As String
            Get
                Return ResourceManager.GetString("DrNameStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DrNameStr10005() As String
            Get
                Return ResourceManager.GetString("DrNameStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00000() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00001() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00002() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00003() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00004() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00005() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00006() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00007() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00008() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00009() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00010() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr00011() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10000() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10001() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10002() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10003() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10004() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10005() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10006() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10007() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10008() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10009() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10010() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DtCorrectStr10011() As String
            Get
                Return ResourceManager.GetString("DtCorrectStr10011", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized Bitmap.
        ''' </summary>
        Public ReadOnly Property Edge_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edge_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized Bitmap.
        ''' </summary>
        Public ReadOnly Property Edge_fwd_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edge_fwd_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized Bitmap.
        ''' </summary>
        Public ReadOnly Property Edge_fwd_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edge_fwd_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized Bitmap.
        ''' </summary>
        Public ReadOnly Property Edge_rev_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edge_rev_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized Bitmap.
        ''' </summary>
        Public ReadOnly Property Edge_rev_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edge_rev_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized Bitmap.
        ''' </summary>
        Public ReadOnly Property Edge_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edge_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00000() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00001() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00002() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00003() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00004() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00005() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00006() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00007() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00008() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00009() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00010() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00011() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd00012() As String
            Get
                Return ResourceManager.GetString("ErrorCmd00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10000() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10001() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10002() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10003() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10004() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10005() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10006() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10007() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10008() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10009() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10010() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10011() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ErrorCmd10012() As String
            Get
                Return ResourceManager.GetString("ErrorCmd10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FileMsg00000() As String
            Get
                Return ResourceManager.GetString("FileMsg00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FileMsg00001() As String
            Get
                Return ResourceManager.GetString("FileMsg00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FileMsg10000() As String
            Get
                Return ResourceManager.GetString("FileMsg10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FileMsg10001() As String
            Get
                Return ResourceManager.GetString("FileMsg10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00000() As String
            Get
                Return ResourceManager.GetString("FuncIN00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00001() As String
            Get
                Return ResourceManager.GetString("FuncIN00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00002() As String
            Get
                Return ResourceManager.GetString("FuncIN00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00003() As String
            Get
                Return ResourceManager.GetString("FuncIN00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00004() As String
            Get
                Return ResourceManager.GetString("FuncIN00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00005() As String
            Get
                Return ResourceManager.GetString("FuncIN00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00006() As String
            Get
                Return ResourceManager.GetString("FuncIN00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00007() As String
            Get
                Return ResourceManager.GetString("FuncIN00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00008() As String
            Get
                Return ResourceManager.GetString("FuncIN00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00009() As String
            Get
                Return ResourceManager.GetString("FuncIN00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00010() As String
            Get
                Return ResourceManager.GetString("FuncIN00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00011() As String
            Get
                Return ResourceManager.GetString("FuncIN00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00012() As String
            Get
                Return ResourceManager.GetString("FuncIN00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00013() As String
            Get
                Return ResourceManager.GetString("FuncIN00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00014() As String
            Get
                Return ResourceManager.GetString("FuncIN00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00015() As String
            Get
                Return ResourceManager.GetString("FuncIN00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00016() As String
            Get
                Return ResourceManager.GetString("FuncIN00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00017() As String
            Get
                Return ResourceManager.GetString("FuncIN00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00018() As String
            Get
                Return ResourceManager.GetString("FuncIN00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00019() As String
            Get
                Return ResourceManager.GetString("FuncIN00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00020() As String
            Get
                Return ResourceManager.GetString("FuncIN00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00021() As String
            Get
                Return ResourceManager.GetString("FuncIN00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00022() As String
            Get
                Return ResourceManager.GetString("FuncIN00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00023() As String
            Get
                Return ResourceManager.GetString("FuncIN00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00024() As String
            Get
                Return ResourceManager.GetString("FuncIN00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00025() As String
            Get
                Return ResourceManager.GetString("FuncIN00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00026() As String
            Get
                Return ResourceManager.GetString("FuncIN00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00027() As String
            Get
                Return ResourceManager.GetString("FuncIN00027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00028() As String
            Get
                Return ResourceManager.GetString("FuncIN00028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00029() As String
            Get
                Return ResourceManager.GetString("FuncIN00029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00030() As String
            Get
                Return ResourceManager.GetString("FuncIN00030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00031() As String
            Get
                Return ResourceManager.GetString("FuncIN00031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00032() As String
            Get
                Return ResourceManager.GetString("FuncIN00032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00033() As String
            Get
                Return ResourceManager.GetString("FuncIN00033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00034() As String
            Get
                Return ResourceManager.GetString("FuncIN00034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00035() As String
            Get
                Return ResourceManager.GetString("FuncIN00035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00036() As String
            Get
                Return ResourceManager.GetString("FuncIN00036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00037() As String
            Get
                Return ResourceManager.GetString("FuncIN00037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00038() As String
            Get
                Return ResourceManager.GetString("FuncIN00038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00039() As String
            Get
                Return ResourceManager.GetString("FuncIN00039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00040() As String
            Get
                Return ResourceManager.GetString("FuncIN00040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00041() As String
            Get
                Return ResourceManager.GetString("FuncIN00041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00042() As String
            Get
                Return ResourceManager.GetString("FuncIN00042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00043() As String
            Get
                Return ResourceManager.GetString("FuncIN00043", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00044() As String
            Get
                Return ResourceManager.GetString("FuncIN00044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00045() As String
            Get
                Return ResourceManager.GetString("FuncIN00045", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00046() As String
            Get
                Return ResourceManager.GetString("FuncIN00046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00047() As String
            Get
                Return ResourceManager.GetString("FuncIN00047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00048() As String
            Get
                Return ResourceManager.GetString("FuncIN00048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00049() As String
            Get
                Return ResourceManager.GetString("FuncIN00049", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00050() As String
            Get
                Return ResourceManager.GetString("FuncIN00050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00051() As String
            Get
                Return ResourceManager.GetString("FuncIN00051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00052() As String
            Get
                Return ResourceManager.GetString("FuncIN00052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00053() As String
            Get
                Return ResourceManager.GetString("FuncIN00053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00054() As String
            Get
                Return ResourceManager.GetString("FuncIN00054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00055() As String
            Get
                Return ResourceManager.GetString("FuncIN00055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00056() As String
            Get
                Return ResourceManager.GetString("FuncIN00056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00057() As String
            Get
                Return ResourceManager.GetString("FuncIN00057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00058() As String
            Get
                Return ResourceManager.GetString("FuncIN00058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00059() As String
            Get
                Return ResourceManager.GetString("FuncIN00059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00060() As String
            Get
                Return ResourceManager.GetString("FuncIN00060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00061() As String
            Get
                Return ResourceManager.GetString("FuncIN00061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00062() As String
            Get
                Return ResourceManager.GetString("FuncIN00062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00063() As String
            Get
                Return ResourceManager.GetString("FuncIN00063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00064() As String
            Get
                Return ResourceManager.GetString("FuncIN00064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00065() As String
            Get
                Return ResourceManager.GetString("FuncIN00065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00066() As String
            Get
                Return ResourceManager.GetString("FuncIN00066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00067() As String
            Get
                Return ResourceManager.GetString("FuncIN00067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00068() As String
            Get
                Return ResourceManager.GetString("FuncIN00068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00069() As String
            Get
                Return ResourceManager.GetString("FuncIN00069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00070() As String
            Get
                Return ResourceManager.GetString("FuncIN00070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00071() As String
            Get
                Return ResourceManager.GetString("FuncIN00071", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00072() As String
            Get
                Return ResourceManager.GetString("FuncIN00072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00073() As String
            Get
                Return ResourceManager.GetString("FuncIN00073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00074() As String
            Get
                Return ResourceManager.GetString("FuncIN00074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00075() As String
            Get
                Return ResourceManager.GetString("FuncIN00075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00076() As String
            Get
                Return ResourceManager.GetString("FuncIN00076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00077() As String
            Get
                Return ResourceManager.GetString("FuncIN00077", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00078() As String
            Get
                Return ResourceManager.GetString("FuncIN00078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00079() As String
            Get
                Return ResourceManager.GetString("FuncIN00079", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00080() As String
            Get
                Return ResourceManager.GetString("FuncIN00080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00081() As String
            Get
                Return ResourceManager.GetString("FuncIN00081", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00082() As String
            Get
                Return ResourceManager.GetString("FuncIN00082", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00083() As String
            Get
                Return ResourceManager.GetString("FuncIN00083", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00084() As String
            Get
                Return ResourceManager.GetString("FuncIN00084", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00085() As String
            Get
                Return ResourceManager.GetString("FuncIN00085", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00086() As String
            Get
                Return ResourceManager.GetString("FuncIN00086", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00087() As String
            Get
                Return ResourceManager.GetString("FuncIN00087", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00088() As String
            Get
                Return ResourceManager.GetString("FuncIN00088", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00089() As String
            Get
                Return ResourceManager.GetString("FuncIN00089", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00090() As String
            Get
                Return ResourceManager.GetString("FuncIN00090", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00091() As String
            Get
                Return ResourceManager.GetString("FuncIN00091", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00092() As String
            Get
                Return ResourceManager.GetString("FuncIN00092", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00093() As String
            Get
                Return ResourceManager.GetString("FuncIN00093", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00094() As String
            Get
                Return ResourceManager.GetString("FuncIN00094", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00095() As String
            Get
                Return ResourceManager.GetString("FuncIN00095", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00096() As String
            Get
                Return ResourceManager.GetString("FuncIN00096", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00097() As String
            Get
                Return ResourceManager.GetString("FuncIN00097", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00098() As String
            Get
                Return ResourceManager.GetString("FuncIN00098", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00099() As String
            Get
                Return ResourceManager.GetString("FuncIN00099", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00100() As String
            Get
                Return ResourceManager.GetString("FuncIN00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00101() As String
            Get
                Return ResourceManager.GetString("FuncIN00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00102() As String
            Get
                Return ResourceManager.GetString("FuncIN00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00103() As String
            Get
                Return ResourceManager.GetString("FuncIN00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00104() As String
            Get
                Return ResourceManager.GetString("FuncIN00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00105() As String
            Get
                Return ResourceManager.GetString("FuncIN00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00106() As String
            Get
                Return ResourceManager.GetString("FuncIN00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00107() As String
            Get
                Return ResourceManager.GetString("FuncIN00107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00108() As String
            Get
                Return ResourceManager.GetString("FuncIN00108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00109() As String
            Get
                Return ResourceManager.GetString("FuncIN00109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00110() As String
            Get
                Return ResourceManager.GetString("FuncIN00110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN00111() As String
            Get
                Return ResourceManager.GetString("FuncIN00111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09000() As String
            Get
                Return ResourceManager.GetString("FuncIN09000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09001() As String
            Get
                Return ResourceManager.GetString("FuncIN09001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09002() As String
            Get
                Return ResourceManager.GetString("FuncIN09002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09003() As String
            Get
                Return ResourceManager.GetString("FuncIN09003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09004() As String
            Get
                Return ResourceManager.GetString("FuncIN09004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09005() As String
            Get
                Return ResourceManager.GetString("FuncIN09005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09006() As String
            Get
                Return ResourceManager.GetString("FuncIN09006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09007() As String
            Get
                Return ResourceManager.GetString("FuncIN09007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09008() As String
            Get
                Return ResourceManager.GetString("FuncIN09008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09009() As String
            Get
                Return ResourceManager.GetString("FuncIN09009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09010() As String
            Get
                Return ResourceManager.GetString("FuncIN09010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09011() As String
            Get
                Return ResourceManager.GetString("FuncIN09011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09012() As String
            Get
                Return ResourceManager.GetString("FuncIN09012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09013() As String
            Get
                Return ResourceManager.GetString("FuncIN09013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09014() As String
            Get
                Return ResourceManager.GetString("FuncIN09014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09015() As String
            Get
                Return ResourceManager.GetString("FuncIN09015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09016() As String
            Get
                Return ResourceManager.GetString("FuncIN09016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09017() As String
            Get
                Return ResourceManager.GetString("FuncIN09017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09018() As String
            Get
                Return ResourceManager.GetString("FuncIN09018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09019() As String
            Get
                Return ResourceManager.GetString("FuncIN09019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09020() As String
            Get
                Return ResourceManager.GetString("FuncIN09020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09021() As String
            Get
                Return ResourceManager.GetString("FuncIN09021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09022() As String
            Get
                Return ResourceManager.GetString("FuncIN09022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09023() As String
            Get
                Return ResourceManager.GetString("FuncIN09023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09024() As String
            Get
                Return ResourceManager.GetString("FuncIN09024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09025() As String
            Get
                Return ResourceManager.GetString("FuncIN09025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09026() As String
            Get
                Return ResourceManager.GetString("FuncIN09026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09027() As String
            Get
                Return ResourceManager.GetString("FuncIN09027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09028() As String
            Get
                Return ResourceManager.GetString("FuncIN09028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09029() As String
            Get
                Return ResourceManager.GetString("FuncIN09029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09030() As String
            Get
                Return ResourceManager.GetString("FuncIN09030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09031() As String
            Get
                Return ResourceManager.GetString("FuncIN09031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09032() As String
            Get
                Return ResourceManager.GetString("FuncIN09032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09033() As String
            Get
                Return ResourceManager.GetString("FuncIN09033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09034() As String
            Get
                Return ResourceManager.GetString("FuncIN09034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09035() As String
            Get
                Return ResourceManager.GetString("FuncIN09035", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09036() As String
            Get
                Return ResourceManager.GetString("FuncIN09036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09037() As String
            Get
                Return ResourceManager.GetString("FuncIN09037", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09038() As String
            Get
                Return ResourceManager.GetString("FuncIN09038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09039() As String
            Get
                Return ResourceManager.GetString("FuncIN09039", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09040() As String
            Get
                Return ResourceManager.GetString("FuncIN09040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09041() As String
            Get
                Return ResourceManager.GetString("FuncIN09041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property FuncIN09042() As String
            Get
                Return ResourceManager.GetString("FuncIN09042", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
