Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property MpStr10201() As String
            Get
                Return ResourceManager.GetString("MpStr10201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10202() As String
            Get
                Return ResourceManager.GetString("MpStr10202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10203() As String
            Get
                Return ResourceManager.GetString("MpStr10203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10204() As String
            Get
                Return ResourceManager.GetString("MpStr10204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10300() As String
            Get
                Return ResourceManager.GetString("MpStr10300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10301() As String
            Get
                Return ResourceManager.GetString("MpStr10301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10500() As String
            Get
                Return ResourceManager.GetString("MpStr10500", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10501() As String
            Get
                Return ResourceManager.GetString("MpStr10501", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10502() As String
            Get
                Return ResourceManager.GetString("MpStr10502", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10503() As String
            Get
                Return ResourceManager.GetString("MpStr10503", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10504() As String
            Get
                Return ResourceManager.GetString("MpStr10504", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10505() As String
            Get
                Return ResourceManager.GetString("MpStr10505", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10506() As String
            Get
                Return ResourceManager.GetString("MpStr10506", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10507() As String
            Get
                Return ResourceManager.GetString("MpStr10507", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10508() As String
            Get
                Return ResourceManager.GetString("MpStr10508", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10509() As String
            Get
                Return ResourceManager.GetString("MpStr10509", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10510() As String
            Get
                Return ResourceManager.GetString("MpStr10510", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10511() As String
            Get
                Return ResourceManager.GetString("MpStr10511", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property MpStr10512() As String
            Get
                Return ResourceManager.GetString("MpStr10512", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00000() As String
            Get
                Return ResourceManager.GetString("NameCateg00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00001() As String
            Get
                Return ResourceManager.GetString("NameCateg00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00002() As String
            Get
                Return ResourceManager.GetString("NameCateg00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00003() As String
            Get
                Return ResourceManager.GetString("NameCateg00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00004() As String
            Get
                Return ResourceManager.GetString("NameCateg00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00005() As String
            Get
                Return ResourceManager.GetString("NameCateg00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00006() As String
            Get
                Return ResourceManager.GetString("NameCateg00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00007() As String
            Get
                Return ResourceManager.GetString("NameCateg00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00008() As String
            Get
                Return ResourceManager.GetString("NameCateg00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00009() As String
            Get
                Return ResourceManager.GetString("NameCateg00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00010() As String
            Get
                Return ResourceManager.GetString("NameCateg00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00011() As String
            Get
                Return ResourceManager.GetString("NameCateg00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00012() As String
            Get
                Return ResourceManager.GetString("NameCateg00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00013() As String
            Get
                Return ResourceManager.GetString("NameCateg00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00014() As String
            Get
                Return ResourceManager.GetString("NameCateg00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg00015() As String
            Get
                Return ResourceManager.GetString("NameCateg00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10000() As String
            Get
                Return ResourceManager.GetString("NameCateg10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10001() As String
            Get
                Return ResourceManager.GetString("NameCateg10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10002() As String
            Get
                Return ResourceManager.GetString("NameCateg10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10003() As String
            Get
                Return ResourceManager.GetString("NameCateg10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10004() As String
            Get
                Return ResourceManager.GetString("NameCateg10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10005() As String
            Get
                Return ResourceManager.GetString("NameCateg10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10006() As String
            Get
                Return ResourceManager.GetString("NameCateg10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10007() As String
            Get
                Return ResourceManager.GetString("NameCateg10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10008() As String
            Get
                Return ResourceManager.GetString("NameCateg10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10009() As String
            Get
                Return ResourceManager.GetString("NameCateg10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10010() As String
            Get
                Return ResourceManager.GetString("NameCateg10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10011() As String
            Get
                Return ResourceManager.GetString("NameCateg10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10012() As String
            Get
                Return ResourceManager.GetString("NameCateg10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10013() As String
            Get
                Return ResourceManager.GetString("NameCateg10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10014() As String
            Get
                Return ResourceManager.GetString("NameCateg10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameCateg10015() As String
            Get
                Return ResourceManager.GetString("NameCateg10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00000() As String
            Get
                Return ResourceManager.GetString("NameData00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00001() As String
            Get
                Return ResourceManager.GetString("NameData00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00002() As String
            Get
                Return ResourceManager.GetString("NameData00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00004() As String
            Get
                Return ResourceManager.GetString("NameData00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00006() As String
            Get
                Return ResourceManager.GetString("NameData00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00008() As String
            Get
                Return ResourceManager.GetString("NameData00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0000A() As String
            Get
                Return ResourceManager.GetString("NameData0000A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0000C() As String
            Get
                Return ResourceManager.GetString("NameData0000C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0000E() As String
            Get
                Return ResourceManager.GetString("NameData0000E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00010() As String
            Get
                Return ResourceManager.GetString("NameData00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00012() As String
            Get
                Return ResourceManager.GetString("NameData00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00014() As String
            Get
                Return ResourceManager.GetString("NameData00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00016() As String
            Get
                Return ResourceManager.GetString("NameData00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00018() As String
            Get
                Return ResourceManager.GetString("NameData00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0001A() As String
            Get
                Return ResourceManager.GetString("NameData0001A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0001C() As String
            Get
                Return ResourceManager.GetString("NameData0001C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0001E() As String
            Get
                Return ResourceManager.GetString("NameData0001E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0001F() As String
            Get
                Return ResourceManager.GetString("NameData0001F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00020() As String
            Get
                Return ResourceManager.GetString("NameData00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00021() As String
            Get
                Return ResourceManager.GetString("NameData00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00022() As String
            Get
                Return ResourceManager.GetString("NameData00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00023() As String
            Get
                Return ResourceManager.GetString("NameData00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00024() As String
            Get
                Return ResourceManager.GetString("NameData00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00026() As String
            Get
                Return ResourceManager.GetString("NameData00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00027() As String
            Get
                Return ResourceManager.GetString("NameData00027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00028() As String
            Get
                Return ResourceManager.GetString("NameData00028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00029() As String
            Get
                Return ResourceManager.GetString("NameData00029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0002A() As String
            Get
                Return ResourceManager.GetString("NameData0002A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0002B() As String
            Get
                Return ResourceManager.GetString("NameData0002B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0002C() As String
            Get
                Return ResourceManager.GetString("NameData0002C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0002D() As String
            Get
                Return ResourceManager.GetString("NameData0002D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0002E() As String
            Get
                Return ResourceManager.GetString("NameData0002E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0002F() As String
            Get
                Return ResourceManager.GetString("NameData0002F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00030() As String
            Get
                Return ResourceManager.GetString("NameData00030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00031() As String
            Get
                Return ResourceManager.GetString("NameData00031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00032() As String
            Get
                Return ResourceManager.GetString("NameData00032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00033() As String
            Get
                Return ResourceManager.GetString("NameData00033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00034() As String
            Get
                Return ResourceManager.GetString("NameData00034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00036() As String
            Get
                Return ResourceManager.GetString("NameData00036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00038() As String
            Get
                Return ResourceManager.GetString("NameData00038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0003A() As String
            Get
                Return ResourceManager.GetString("NameData0003A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0003B() As String
            Get
                Return ResourceManager.GetString("NameData0003B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0003C() As String
            Get
                Return ResourceManager.GetString("NameData0003C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0003D() As String
            Get
                Return ResourceManager.GetString("NameData0003D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0003E() As String
            Get
                Return ResourceManager.GetString("NameData0003E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0003F() As String
            Get
                Return ResourceManager.GetString("NameData0003F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00040() As String
            Get
                Return ResourceManager.GetString("NameData00040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00041() As String
            Get
                Return ResourceManager.GetString("NameData00041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00042() As String
            Get
                Return ResourceManager.GetString("NameData00042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00044() As String
            Get
                Return ResourceManager.GetString("NameData00044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00046() As String
            Get
                Return ResourceManager.GetString("NameData00046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00047() As String
            Get
                Return ResourceManager.GetString("NameData00047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00048() As String
            Get
                Return ResourceManager.GetString("NameData00048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0004A() As String
            Get
                Return ResourceManager.GetString("NameData0004A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0004B() As String
            Get
                Return ResourceManager.GetString("NameData0004B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0004C() As String
            Get
                Return ResourceManager.GetString("NameData0004C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0004D() As String
            Get
                Return ResourceManager.GetString("NameData0004D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0004E() As String
            Get
                Return ResourceManager.GetString("NameData0004E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0004F() As String
            Get
                Return ResourceManager.GetString("NameData0004F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00050() As String
            Get
                Return ResourceManager.GetString("NameData00050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00051() As String
            Get
                Return ResourceManager.GetString("NameData00051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00052() As String
            Get
                Return ResourceManager.GetString("NameData00052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00053() As String
            Get
                Return ResourceManager.GetString("NameData00053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00054() As String
            Get
                Return ResourceManager.GetString("NameData00054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00055() As String
            Get
                Return ResourceManager.GetString("NameData00055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00056() As String
            Get
                Return ResourceManager.GetString("NameData00056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00057() As String
            Get
                Return ResourceManager.GetString("NameData00057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00058() As String
            Get
                Return ResourceManager.GetString("NameData00058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00059() As String
            Get
                Return ResourceManager.GetString("NameData00059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0005A() As String
            Get
                Return ResourceManager.GetString("NameData0005A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0005B() As String
            Get
                Return ResourceManager.GetString("NameData0005B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0005C() As String
            Get
                Return ResourceManager.GetString("NameData0005C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0005D() As String
            Get
                Return ResourceManager.GetString("NameData0005D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0005E() As String
            Get
                Return ResourceManager.GetString("NameData0005E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0005F() As String
            Get
                Return ResourceManager.GetString("NameData0005F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00060() As String
            Get
                Return ResourceManager.GetString("NameData00060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00061() As String
            Get
                Return ResourceManager.GetString("NameData00061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00062() As String
            Get
                Return ResourceManager.GetString("NameData00062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00063() As String
            Get
                Return ResourceManager.GetString("NameData00063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00064() As String
            Get
                Return ResourceManager.GetString("NameData00064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00065() As String
            Get
                Return ResourceManager.GetString("NameData00065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00066() As String
            Get
                Return ResourceManager.GetString("NameData00066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00067() As String
            Get
                Return ResourceManager.GetString("NameData00067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00068() As String
            Get
                Return ResourceManager.GetString("NameData00068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00069() As String
            Get
                Return ResourceManager.GetString("NameData00069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0006A() As String
            Get
                Return ResourceManager.GetString("NameData0006A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0006B() As String
            Get
                Return ResourceManager.GetString("NameData0006B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0006C() As String
            Get
                Return ResourceManager.GetString("NameData0006C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0006D() As String
            Get
                Return ResourceManager.GetString("NameData0006D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0006E() As String
            Get
                Return ResourceManager.GetString("NameData0006E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0006F() As String
            Get
                Return ResourceManager.GetString("NameData0006F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00070() As String
            Get
                Return ResourceManager.GetString("NameData00070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00072() As String
            Get
                Return ResourceManager.GetString("NameData00072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00073() As String
            Get
                Return ResourceManager.GetString("NameData00073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00074() As String
            Get
                Return ResourceManager.GetString("NameData00074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00075() As String
            Get
                Return ResourceManager.GetString("NameData00075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00076() As String
            Get
                Return ResourceManager.GetString("NameData00076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00078() As String
            Get
                Return ResourceManager.GetString("NameData00078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0007A() As String
            Get
                Return ResourceManager.GetString("NameData0007A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0007C() As String
            Get
                Return ResourceManager.GetString("NameData0007C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0007E() As String
            Get
                Return ResourceManager.GetString("NameData0007E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00080() As String
            Get
                Return ResourceManager.GetString("NameData00080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00082() As String
            Get
                Return ResourceManager.GetString("NameData00082", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00084() As String
            Get
                Return ResourceManager.GetString("NameData00084", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00085() As String
            Get
                Return ResourceManager.GetString("NameData00085", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00086() As String
            Get
                Return ResourceManager.GetString("NameData00086", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00088() As String
            Get
                Return ResourceManager.GetString("NameData00088", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00089() As String
            Get
                Return ResourceManager.GetString("NameData00089", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0008A() As String
            Get
                Return ResourceManager.GetString("NameData0008A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0008C() As String
            Get
                Return ResourceManager.GetString("NameData0008C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0008D() As String
            Get
                Return ResourceManager.GetString("NameData0008D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0008E() As String
            Get
                Return ResourceManager.GetString("NameData0008E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0008F() As String
            Get
                Return ResourceManager.GetString("NameData0008F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00090() As String
            Get
                Return ResourceManager.GetString("NameData00090", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00091() As String
            Get
                Return ResourceManager.GetString("NameData00091", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00092() As String
            Get
                Return ResourceManager.GetString("NameData00092", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00093() As String
            Get
                Return ResourceManager.GetString("NameData00093", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00094() As String
            Get
                Return ResourceManager.GetString("NameData00094", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00095() As String
            Get
                Return ResourceManager.GetString("NameData00095", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00096() As String
            Get
                Return ResourceManager.GetString("NameData00096", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00097() As String
            Get
                Return ResourceManager.GetString("NameData00097", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00098() As String
            Get
                Return ResourceManager.GetString("NameData00098", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData00099() As String
            Get
                Return ResourceManager.GetString("NameData00099", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0009A() As String
            Get
                Return ResourceManager.GetString("NameData0009A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0009B() As String
            Get
                Return ResourceManager.GetString("NameData0009B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0009C() As String
            Get
                Return ResourceManager.GetString("NameData0009C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0009D() As String
            Get
                Return ResourceManager.GetString("NameData0009D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0009E() As String
            Get
                Return ResourceManager.GetString("NameData0009E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData0009F() As String
            Get
                Return ResourceManager.GetString("NameData0009F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000A0() As String
            Get
                Return ResourceManager.GetString("NameData000A0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000A2() As String
            Get
                Return ResourceManager.GetString("NameData000A2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000A4() As String
            Get
                Return ResourceManager.GetString("NameData000A4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000A6() As String
            Get
                Return ResourceManager.GetString("NameData000A6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000A8() As String
            Get
                Return ResourceManager.GetString("NameData000A8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000AA() As String
            Get
                Return ResourceManager.GetString("NameData000AA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000AC() As String
            Get
                Return ResourceManager.GetString("NameData000AC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000AE() As String
            Get
                Return ResourceManager.GetString("NameData000AE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B0() As String
            Get
                Return ResourceManager.GetString("NameData000B0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B1() As String
            Get
                Return ResourceManager.GetString("NameData000B1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B2() As String
            Get
                Return ResourceManager.GetString("NameData000B2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B3() As String
            Get
                Return ResourceManager.GetString("NameData000B3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B4() As String
            Get
                Return ResourceManager.GetString("NameData000B4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B5() As String
            Get
                Return ResourceManager.GetString("NameData000B5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B6() As String
            Get
                Return ResourceManager.GetString("NameData000B6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B7() As String
            Get
                Return ResourceManager.GetString("NameData000B7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B8() As String
            Get
                Return ResourceManager.GetString("NameData000B8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000B9() As String
            Get
                Return ResourceManager.GetString("NameData000B9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000BA() As String
            Get
                Return ResourceManager.GetString("NameData000BA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000BB() As String
            Get
                Return ResourceManager.GetString("NameData000BB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000BC() As String
            Get
                Return ResourceManager.GetString("NameData000BC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000BD() As String
            Get
                Return ResourceManager.GetString("NameData000BD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000BE() As String
            Get
                Return ResourceManager.GetString("NameData000BE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000BF() As String
            Get
                Return ResourceManager.GetString("NameData000BF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000C0() As String
            Get
                Return ResourceManager.GetString("NameData000C0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000C2() As String
            Get
                Return ResourceManager.GetString("NameData000C2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000C4() As String
            Get
                Return ResourceManager.GetString("NameData000C4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000C6() As String
            Get
                Return ResourceManager.GetString("NameData000C6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000C8() As String
            Get
                Return ResourceManager.GetString("NameData000C8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000CA() As String
            Get
                Return ResourceManager.GetString("NameData000CA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000CC() As String
            Get
                Return ResourceManager.GetString("NameData000CC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000CE() As String
            Get
                Return ResourceManager.GetString("NameData000CE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000D0() As String
            Get
                Return ResourceManager.GetString("NameData000D0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000D2() As String
            Get
                Return ResourceManager.GetString("NameData000D2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000D4() As String
            Get
                Return ResourceManager.GetString("NameData000D4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000D6() As String
            Get
                Return ResourceManager.GetString("NameData000D6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000D8() As String
            Get
                Return ResourceManager.GetString("NameData000D8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000DA() As String
            Get
                Return ResourceManager.GetString("NameData000DA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000DC() As String
            Get
                Return ResourceManager.GetString("NameData000DC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000DE() As String
            Get
                Return ResourceManager.GetString("NameData000DE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000DF() As String
            Get
                Return ResourceManager.GetString("NameData000DF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E0() As String
            Get
                Return ResourceManager.GetString("NameData000E0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E1() As String
            Get
                Return ResourceManager.GetString("NameData000E1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E2() As String
            Get
                Return ResourceManager.GetString("NameData000E2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E3() As String
            Get
                Return ResourceManager.GetString("NameData000E3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E4() As String
            Get
                Return ResourceManager.GetString("NameData000E4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E5() As String
            Get
                Return ResourceManager.GetString("NameData000E5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E6() As String
            Get
                Return ResourceManager.GetString("NameData000E6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E7() As String
            Get
                Return ResourceManager.GetString("NameData000E7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E8() As String
            Get
                Return ResourceManager.GetString("NameData000E8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000E9() As String
            Get
                Return ResourceManager.GetString("NameData000E9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000EA() As String
            Get
                Return ResourceManager.GetString("NameData000EA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000EC() As String
            Get
                Return ResourceManager.GetString("NameData000EC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000ED() As String
            Get
                Return ResourceManager.GetString("NameData000ED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000EE() As String
            Get
                Return ResourceManager.GetString("NameData000EE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000EF() As String
            Get
                Return ResourceManager.GetString("NameData000EF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F0() As String
            Get
                Return ResourceManager.GetString("NameData000F0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F1() As String
            Get
                Return ResourceManager.GetString("NameData000F1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F2() As String
            Get
                Return ResourceManager.GetString("NameData000F2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F3() As String
            Get
                Return ResourceManager.GetString("NameData000F3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F4() As String
            Get
                Return ResourceManager.GetString("NameData000F4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F5() As String
            Get
                Return ResourceManager.GetString("NameData000F5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F6() As String
            Get
                Return ResourceManager.GetString("NameData000F6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F7() As String
            Get
                Return ResourceManager.GetString("NameData000F7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F8() As String
            Get
                Return ResourceManager.GetString("NameData000F8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000F9() As String
            Get
                Return ResourceManager.GetString("NameData000F9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000FA() As String
            Get
                Return ResourceManager.GetString("NameData000FA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000FB() As String
            Get
                Return ResourceManager.GetString("NameData000FB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000FC() As String
            Get
                Return ResourceManager.GetString("NameData000FC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000FD() As String
            Get
                Return ResourceManager.GetString("NameData000FD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000FE() As String
            Get
                Return ResourceManager.GetString("NameData000FE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData000FF() As String
            Get
                Return ResourceManager.GetString("NameData000FF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02000() As String
            Get
                Return ResourceManager.GetString("NameData02000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02001() As String
            Get
                Return ResourceManager.GetString("NameData02001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02002() As String
            Get
                Return ResourceManager.GetString("NameData02002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02003() As String
            Get
                Return ResourceManager.GetString("NameData02003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02004() As String
            Get
                Return ResourceManager.GetString("NameData02004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02005() As String
            Get
                Return ResourceManager.GetString("NameData02005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02006() As String
            Get
                Return ResourceManager.GetString("NameData02006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData02007() As String
            Get
                Return ResourceManager.GetString("NameData02007", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
