Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Module Resources

        Public ReadOnly Property NameData07A76() As String
            Get
                Return ResourceManager.GetString("NameData07A76", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A77() As String
            Get
                Return ResourceManager.GetString("NameData07A77", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A78() As String
            Get
                Return ResourceManager.GetString("NameData07A78", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A79() As String
            Get
                Return ResourceManager.GetString("NameData07A79", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A7A() As String
            Get
                Return ResourceManager.GetString("NameData07A7A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A7B() As String
            Get
                Return ResourceManager.GetString("NameData07A7B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A7C() As String
            Get
                Return ResourceManager.GetString("NameData07A7C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A7D() As String
            Get
                Return ResourceManager.GetString("NameData07A7D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A7E() As String
            Get
                Return ResourceManager.GetString("NameData07A7E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A7F() As String
            Get
                Return ResourceManager.GetString("NameData07A7F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A80() As String
            Get
                Return ResourceManager.GetString("NameData07A80", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A81() As String
            Get
                Return ResourceManager.GetString("NameData07A81", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A82() As String
            Get
                Return ResourceManager.GetString("NameData07A82", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A83() As String
            Get
                Return ResourceManager.GetString("NameData07A83", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A84() As String
            Get
                Return ResourceManager.GetString("NameData07A84", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A85() As String
            Get
                Return ResourceManager.GetString("NameData07A85", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A86() As String
            Get
                Return ResourceManager.GetString("NameData07A86", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A87() As String
            Get
                Return ResourceManager.GetString("NameData07A87", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A88() As String
            Get
                Return ResourceManager.GetString("NameData07A88", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A89() As String
            Get
                Return ResourceManager.GetString("NameData07A89", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A8A() As String
            Get
                Return ResourceManager.GetString("NameData07A8A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A8B() As String
            Get
                Return ResourceManager.GetString("NameData07A8B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A8C() As String
            Get
                Return ResourceManager.GetString("NameData07A8C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A8D() As String
            Get
                Return ResourceManager.GetString("NameData07A8D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A8E() As String
            Get
                Return ResourceManager.GetString("NameData07A8E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A8F() As String
            Get
                Return ResourceManager.GetString("NameData07A8F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A90() As String
            Get
                Return ResourceManager.GetString("NameData07A90", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A91() As String
            Get
                Return ResourceManager.GetString("NameData07A91", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A92() As String
            Get
                Return ResourceManager.GetString("NameData07A92", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A93() As String
            Get
                Return ResourceManager.GetString("NameData07A93", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A94() As String
            Get
                Return ResourceManager.GetString("NameData07A94", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A95() As String
            Get
                Return ResourceManager.GetString("NameData07A95", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A96() As String
            Get
                Return ResourceManager.GetString("NameData07A96", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A97() As String
            Get
                Return ResourceManager.GetString("NameData07A97", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A98() As String
            Get
                Return ResourceManager.GetString("NameData07A98", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A99() As String
            Get
                Return ResourceManager.GetString("NameData07A99", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A9A() As String
            Get
                Return ResourceManager.GetString("NameData07A9A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A9B() As String
            Get
                Return ResourceManager.GetString("NameData07A9B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A9C() As String
            Get
                Return ResourceManager.GetString("NameData07A9C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A9D() As String
            Get
                Return ResourceManager.GetString("NameData07A9D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A9E() As String
            Get
                Return ResourceManager.GetString("NameData07A9E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07A9F() As String
            Get
                Return ResourceManager.GetString("NameData07A9F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA0() As String
            Get
                Return ResourceManager.GetString("NameData07AA0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA1() As String
            Get
                Return ResourceManager.GetString("NameData07AA1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA2() As String
            Get
                Return ResourceManager.GetString("NameData07AA2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA3() As String
            Get
                Return ResourceManager.GetString("NameData07AA3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA4() As String
            Get
                Return ResourceManager.GetString("NameData07AA4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA5() As String
            Get
                Return ResourceManager.GetString("NameData07AA5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA6() As String
            Get
                Return ResourceManager.GetString("NameData07AA6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA7() As String
            Get
                Return ResourceManager.GetString("NameData07AA7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA8() As String
            Get
                Return ResourceManager.GetString("NameData07AA8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AA9() As String
            Get
                Return ResourceManager.GetString("NameData07AA9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AAA() As String
            Get
                Return ResourceManager.GetString("NameData07AAA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AAB() As String
            Get
                Return ResourceManager.GetString("NameData07AAB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AAC() As String
            Get
                Return ResourceManager.GetString("NameData07AAC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AAD() As String
            Get
                Return ResourceManager.GetString("NameData07AAD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AAE() As String
            Get
                Return ResourceManager.GetString("NameData07AAE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AAF() As String
            Get
                Return ResourceManager.GetString("NameData07AAF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB0() As String
            Get
                Return ResourceManager.GetString("NameData07AB0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB1() As String
            Get
                Return ResourceManager.GetString("NameData07AB1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB2() As String
            Get
                Return ResourceManager.GetString("NameData07AB2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB3() As String
            Get
                Return ResourceManager.GetString("NameData07AB3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB4() As String
            Get
                Return ResourceManager.GetString("NameData07AB4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB5() As String
            Get
                Return ResourceManager.GetString("NameData07AB5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB6() As String
            Get
                Return ResourceManager.GetString("NameData07AB6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB7() As String
            Get
                Return ResourceManager.GetString("NameData07AB7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB8() As String
            Get
                Return ResourceManager.GetString("NameData07AB8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AB9() As String
            Get
                Return ResourceManager.GetString("NameData07AB9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ABA() As String
            Get
                Return ResourceManager.GetString("NameData07ABA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ABB() As String
            Get
                Return ResourceManager.GetString("NameData07ABB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ABC() As String
            Get
                Return ResourceManager.GetString("NameData07ABC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ABD() As String
            Get
                Return ResourceManager.GetString("NameData07ABD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ABE() As String
            Get
                Return ResourceManager.GetString("NameData07ABE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ABF() As String
            Get
                Return ResourceManager.GetString("NameData07ABF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC0() As String
            Get
                Return ResourceManager.GetString("NameData07AC0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC1() As String
            Get
                Return ResourceManager.GetString("NameData07AC1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC2() As String
            Get
                Return ResourceManager.GetString("NameData07AC2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC3() As String
            Get
                Return ResourceManager.GetString("NameData07AC3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC4() As String
            Get
                Return ResourceManager.GetString("NameData07AC4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC5() As String
            Get
                Return ResourceManager.GetString("NameData07AC5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC6() As String
            Get
                Return ResourceManager.GetString("NameData07AC6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC7() As String
            Get
                Return ResourceManager.GetString("NameData07AC7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC8() As String
            Get
                Return ResourceManager.GetString("NameData07AC8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AC9() As String
            Get
                Return ResourceManager.GetString("NameData07AC9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ACA() As String
            Get
                Return ResourceManager.GetString("NameData07ACA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ACB() As String
            Get
                Return ResourceManager.GetString("NameData07ACB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ACC() As String
            Get
                Return ResourceManager.GetString("NameData07ACC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ACD() As String
            Get
                Return ResourceManager.GetString("NameData07ACD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ACE() As String
            Get
                Return ResourceManager.GetString("NameData07ACE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ACF() As String
            Get
                Return ResourceManager.GetString("NameData07ACF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD0() As String
            Get
                Return ResourceManager.GetString("NameData07AD0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD1() As String
            Get
                Return ResourceManager.GetString("NameData07AD1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD2() As String
            Get
                Return ResourceManager.GetString("NameData07AD2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD3() As String
            Get
                Return ResourceManager.GetString("NameData07AD3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD4() As String
            Get
                Return ResourceManager.GetString("NameData07AD4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD5() As String
            Get
                Return ResourceManager.GetString("NameData07AD5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD6() As String
            Get
                Return ResourceManager.GetString("NameData07AD6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD7() As String
            Get
                Return ResourceManager.GetString("NameData07AD7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD8() As String
            Get
                Return ResourceManager.GetString("NameData07AD8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07AD9() As String
            Get
                Return ResourceManager.GetString("NameData07AD9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ADA() As String
            Get
                Return ResourceManager.GetString("NameData07ADA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ADB() As String
            Get
                Return ResourceManager.GetString("NameData07ADB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ADC() As String
            Get
                Return ResourceManager.GetString("NameData07ADC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ADD() As String
            Get
                Return ResourceManager.GetString("NameData07ADD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ADE() As String
            Get
                Return ResourceManager.GetString("NameData07ADE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData07ADF() As String
            Get
                Return ResourceManager.GetString("NameData07ADF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10000() As String
            Get
                Return ResourceManager.GetString("NameData10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10001() As String
            Get
                Return ResourceManager.GetString("NameData10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10002() As String
            Get
                Return ResourceManager.GetString("NameData10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10004() As String
            Get
                Return ResourceManager.GetString("NameData10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10006() As String
            Get
                Return ResourceManager.GetString("NameData10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10008() As String
            Get
                Return ResourceManager.GetString("NameData10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1000A() As String
            Get
                Return ResourceManager.GetString("NameData1000A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1000C() As String
            Get
                Return ResourceManager.GetString("NameData1000C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1000E() As String
            Get
                Return ResourceManager.GetString("NameData1000E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10010() As String
            Get
                Return ResourceManager.GetString("NameData10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10012() As String
            Get
                Return ResourceManager.GetString("NameData10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10014() As String
            Get
                Return ResourceManager.GetString("NameData10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10016() As String
            Get
                Return ResourceManager.GetString("NameData10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10018() As String
            Get
                Return ResourceManager.GetString("NameData10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1001A() As String
            Get
                Return ResourceManager.GetString("NameData1001A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1001C() As String
            Get
                Return ResourceManager.GetString("NameData1001C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1001E() As String
            Get
                Return ResourceManager.GetString("NameData1001E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1001F() As String
            Get
                Return ResourceManager.GetString("NameData1001F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10020() As String
            Get
                Return ResourceManager.GetString("NameData10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10021() As String
            Get
                Return ResourceManager.GetString("NameData10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10022() As String
            Get
                Return ResourceManager.GetString("NameData10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10023() As String
            Get
                Return ResourceManager.GetString("NameData10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10024() As String
            Get
                Return ResourceManager.GetString("NameData10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10026() As String
            Get
                Return ResourceManager.GetString("NameData10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10027() As String
            Get
                Return ResourceManager.GetString("NameData10027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10028() As String
            Get
                Return ResourceManager.GetString("NameData10028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10029() As String
            Get
                Return ResourceManager.GetString("NameData10029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1002A() As String
            Get
                Return ResourceManager.GetString("NameData1002A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1002B() As String
            Get
                Return ResourceManager.GetString("NameData1002B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1002C() As String
            Get
                Return ResourceManager.GetString("NameData1002C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1002D() As String
            Get
                Return ResourceManager.GetString("NameData1002D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1002E() As String
            Get
                Return ResourceManager.GetString("NameData1002E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1002F() As String
            Get
                Return ResourceManager.GetString("NameData1002F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10030() As String
            Get
                Return ResourceManager.GetString("NameData10030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10031() As String
            Get
                Return ResourceManager.GetString("NameData10031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10032() As String
            Get
                Return ResourceManager.GetString("NameData10032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10033() As String
            Get
                Return ResourceManager.GetString("NameData10033", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10034() As String
            Get
                Return ResourceManager.GetString("NameData10034", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10036() As String
            Get
                Return ResourceManager.GetString("NameData10036", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10038() As String
            Get
                Return ResourceManager.GetString("NameData10038", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1003A() As String
            Get
                Return ResourceManager.GetString("NameData1003A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1003B() As String
            Get
                Return ResourceManager.GetString("NameData1003B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1003C() As String
            Get
                Return ResourceManager.GetString("NameData1003C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1003D() As String
            Get
                Return ResourceManager.GetString("NameData1003D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1003E() As String
            Get
                Return ResourceManager.GetString("NameData1003E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1003F() As String
            Get
                Return ResourceManager.GetString("NameData1003F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10040() As String
            Get
                Return ResourceManager.GetString("NameData10040", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10041() As String
            Get
                Return ResourceManager.GetString("NameData10041", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10042() As String
            Get
                Return ResourceManager.GetString("NameData10042", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10044() As String
            Get
                Return ResourceManager.GetString("NameData10044", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10046() As String
            Get
                Return ResourceManager.GetString("NameData10046", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10047() As String
            Get
                Return ResourceManager.GetString("NameData10047", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10048() As String
            Get
                Return ResourceManager.GetString("NameData10048", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1004A() As String
            Get
                Return ResourceManager.GetString("NameData1004A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1004B() As String
            Get
                Return ResourceManager.GetString("NameData1004B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1004C() As String
            Get
                Return ResourceManager.GetString("NameData1004C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1004D() As String
            Get
                Return ResourceManager.GetString("NameData1004D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1004E() As String
            Get
                Return ResourceManager.GetString("NameData1004E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1004F() As String
            Get
                Return ResourceManager.GetString("NameData1004F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10050() As String
            Get
                Return ResourceManager.GetString("NameData10050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10051() As String
            Get
                Return ResourceManager.GetString("NameData10051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10052() As String
            Get
                Return ResourceManager.GetString("NameData10052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10053() As String
            Get
                Return ResourceManager.GetString("NameData10053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10054() As String
            Get
                Return ResourceManager.GetString("NameData10054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10055() As String
            Get
                Return ResourceManager.GetString("NameData10055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10056() As String
            Get
                Return ResourceManager.GetString("NameData10056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10057() As String
            Get
                Return ResourceManager.GetString("NameData10057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10058() As String
            Get
                Return ResourceManager.GetString("NameData10058", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10059() As String
            Get
                Return ResourceManager.GetString("NameData10059", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1005A() As String
            Get
                Return ResourceManager.GetString("NameData1005A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1005B() As String
            Get
                Return ResourceManager.GetString("NameData1005B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1005C() As String
            Get
                Return ResourceManager.GetString("NameData1005C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1005D() As String
            Get
                Return ResourceManager.GetString("NameData1005D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1005E() As String
            Get
                Return ResourceManager.GetString("NameData1005E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1005F() As String
            Get
                Return ResourceManager.GetString("NameData1005F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10060() As String
            Get
                Return ResourceManager.GetString("NameData10060", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10061() As String
            Get
                Return ResourceManager.GetString("NameData10061", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10062() As String
            Get
                Return ResourceManager.GetString("NameData10062", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10063() As String
            Get
                Return ResourceManager.GetString("NameData10063", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10064() As String
            Get
                Return ResourceManager.GetString("NameData10064", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10065() As String
            Get
                Return ResourceManager.GetString("NameData10065", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10066() As String
            Get
                Return ResourceManager.GetString("NameData10066", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10067() As String
            Get
                Return ResourceManager.GetString("NameData10067", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10068() As String
            Get
                Return ResourceManager.GetString("NameData10068", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10069() As String
            Get
                Return ResourceManager.GetString("NameData10069", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1006A() As String
            Get
                Return ResourceManager.GetString("NameData1006A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1006B() As String
            Get
                Return ResourceManager.GetString("NameData1006B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1006C() As String
            Get
                Return ResourceManager.GetString("NameData1006C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1006D() As String
            Get
                Return ResourceManager.GetString("NameData1006D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1006E() As String
            Get
                Return ResourceManager.GetString("NameData1006E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1006F() As String
            Get
                Return ResourceManager.GetString("NameData1006F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10070() As String
            Get
                Return ResourceManager.GetString("NameData10070", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10072() As String
            Get
                Return ResourceManager.GetString("NameData10072", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10073() As String
            Get
                Return ResourceManager.GetString("NameData10073", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10074() As String
            Get
                Return ResourceManager.GetString("NameData10074", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10075() As String
            Get
                Return ResourceManager.GetString("NameData10075", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10076() As String
            Get
                Return ResourceManager.GetString("NameData10076", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10078() As String
            Get
                Return ResourceManager.GetString("NameData10078", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1007A() As String
            Get
                Return ResourceManager.GetString("NameData1007A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1007C() As String
            Get
                Return ResourceManager.GetString("NameData1007C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1007E() As String
            Get
                Return ResourceManager.GetString("NameData1007E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10080() As String
            Get
                Return ResourceManager.GetString("NameData10080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10082() As String
            Get
                Return ResourceManager.GetString("NameData10082", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10084() As String
            Get
                Return ResourceManager.GetString("NameData10084", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10085() As String
            Get
                Return ResourceManager.GetString("NameData10085", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10086() As String
            Get
                Return ResourceManager.GetString("NameData10086", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10088() As String
            Get
                Return ResourceManager.GetString("NameData10088", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10089() As String
            Get
                Return ResourceManager.GetString("NameData10089", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1008A() As String
            Get
                Return ResourceManager.GetString("NameData1008A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1008C() As String
            Get
                Return ResourceManager.GetString("NameData1008C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1008D() As String
            Get
                Return ResourceManager.GetString("NameData1008D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1008E() As String
            Get
                Return ResourceManager.GetString("NameData1008E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1008F() As String
            Get
                Return ResourceManager.GetString("NameData1008F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10090() As String
            Get
                Return ResourceManager.GetString("NameData10090", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10091() As String
            Get
                Return ResourceManager.GetString("NameData10091", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10092() As String
            Get
                Return ResourceManager.GetString("NameData10092", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10093() As String
            Get
                Return ResourceManager.GetString("NameData10093", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10094() As String
            Get
                Return ResourceManager.GetString("NameData10094", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10095() As String
            Get
                Return ResourceManager.GetString("NameData10095", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10096() As String
            Get
                Return ResourceManager.GetString("NameData10096", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10097() As String
            Get
                Return ResourceManager.GetString("NameData10097", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10098() As String
            Get
                Return ResourceManager.GetString("NameData10098", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData10099() As String
            Get
                Return ResourceManager.GetString("NameData10099", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1009A() As String
            Get
                Return ResourceManager.GetString("NameData1009A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1009B() As String
            Get
                Return ResourceManager.GetString("NameData1009B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1009C() As String
            Get
                Return ResourceManager.GetString("NameData1009C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1009D() As String
            Get
                Return ResourceManager.GetString("NameData1009D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1009E() As String
            Get
                Return ResourceManager.GetString("NameData1009E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData1009F() As String
            Get
                Return ResourceManager.GetString("NameData1009F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100A0() As String
            Get
                Return ResourceManager.GetString("NameData100A0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100A2() As String
            Get
                Return ResourceManager.GetString("NameData100A2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100A4() As String
            Get
                Return ResourceManager.GetString("NameData100A4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100A6() As String
            Get
                Return ResourceManager.GetString("NameData100A6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100A8() As String
            Get
                Return ResourceManager.GetString("NameData100A8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100AA() As String
            Get
                Return ResourceManager.GetString("NameData100AA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100AC() As String
            Get
                Return ResourceManager.GetString("NameData100AC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100AE() As String
            Get
                Return ResourceManager.GetString("NameData100AE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B0() As String
            Get
                Return ResourceManager.GetString("NameData100B0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B1() As String
            Get
                Return ResourceManager.GetString("NameData100B1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B2() As String
            Get
                Return ResourceManager.GetString("NameData100B2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B3() As String
            Get
                Return ResourceManager.GetString("NameData100B3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B4() As String
            Get
                Return ResourceManager.GetString("NameData100B4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B5() As String
            Get
                Return ResourceManager.GetString("NameData100B5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B6() As String
            Get
                Return ResourceManager.GetString("NameData100B6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B7() As String
            Get
                Return ResourceManager.GetString("NameData100B7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B8() As String
            Get
                Return ResourceManager.GetString("NameData100B8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100B9() As String
            Get
                Return ResourceManager.GetString("NameData100B9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100BA() As String
            Get
                Return ResourceManager.GetString("NameData100BA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100BB() As String
            Get
                Return ResourceManager.GetString("NameData100BB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100BC() As String
            Get
                Return ResourceManager.GetString("NameData100BC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100BD() As String
            Get
                Return ResourceManager.GetString("NameData100BD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property NameData100BE() As String
            Get
                Return ResourceManager.GetString("NameData100BE", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
