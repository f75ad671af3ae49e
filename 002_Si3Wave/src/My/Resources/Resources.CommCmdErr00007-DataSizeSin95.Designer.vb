Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property CommCmdErr00007() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr00008() As String
            Get
                Return ResourceManager.GetString("CommCmdErr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10000() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10001() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10002() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10003() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10004() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10005() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10006() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10007() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CommCmdErr10008() As String
            Get
                Return ResourceManager.GetString("CommCmdErr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00000() As String
            Get
                Return ResourceManager.GetString("ComStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00001() As String
            Get
                Return ResourceManager.GetString("ComStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00002() As String
            Get
                Return ResourceManager.GetString("ComStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00003() As String
            Get
                Return ResourceManager.GetString("ComStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00004() As String
            Get
                Return ResourceManager.GetString("ComStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00005() As String
            Get
                Return ResourceManager.GetString("ComStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00006() As String
            Get
                Return ResourceManager.GetString("ComStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00007() As String
            Get
                Return ResourceManager.GetString("ComStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00008() As String
            Get
                Return ResourceManager.GetString("ComStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00009() As String
            Get
                Return ResourceManager.GetString("ComStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00010() As String
            Get
                Return ResourceManager.GetString("ComStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00011() As String
            Get
                Return ResourceManager.GetString("ComStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00012() As String
            Get
                Return ResourceManager.GetString("ComStr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00013() As String
            Get
                Return ResourceManager.GetString("ComStr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00014() As String
            Get
                Return ResourceManager.GetString("ComStr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00015() As String
            Get
                Return ResourceManager.GetString("ComStr00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00016() As String
            Get
                Return ResourceManager.GetString("ComStr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00017() As String
            Get
                Return ResourceManager.GetString("ComStr00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00018() As String
            Get
                Return ResourceManager.GetString("ComStr00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00019() As String
            Get
                Return ResourceManager.GetString("ComStr00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00020() As String
            Get
                Return ResourceManager.GetString("ComStr00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00021() As String
            Get
                Return ResourceManager.GetString("ComStr00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00022() As String
            Get
                Return ResourceManager.GetString("ComStr00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00023() As String
            Get
                Return ResourceManager.GetString("ComStr00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00024() As String
            Get
                Return ResourceManager.GetString("ComStr00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00025() As String
            Get
                Return ResourceManager.GetString("ComStr00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00100() As String
            Get
                Return ResourceManager.GetString("ComStr00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr00101() As String
            Get
                Return ResourceManager.GetString("ComStr00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01000() As String
            Get
                Return ResourceManager.GetString("ComStr01000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01001() As String
            Get
                Return ResourceManager.GetString("ComStr01001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01002() As String
            Get
                Return ResourceManager.GetString("ComStr01002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01003() As String
            Get
                Return ResourceManager.GetString("ComStr01003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01004() As String
            Get
                Return ResourceManager.GetString("ComStr01004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01005() As String
            Get
                Return ResourceManager.GetString("ComStr01005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01006() As String
            Get
                Return ResourceManager.GetString("ComStr01006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01007() As String
            Get
                Return ResourceManager.GetString("ComStr01007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01008() As String
            Get
                Return ResourceManager.GetString("ComStr01008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01009() As String
            Get
                Return ResourceManager.GetString("ComStr01009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01010() As String
            Get
                Return ResourceManager.GetString("ComStr01010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01011() As String
            Get
                Return ResourceManager.GetString("ComStr01011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01012() As String
            Get
                Return ResourceManager.GetString("ComStr01012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01013() As String
            Get
                Return ResourceManager.GetString("ComStr01013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01014() As String
            Get
                Return ResourceManager.GetString("ComStr01014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01015() As String
            Get
                Return ResourceManager.GetString("ComStr01015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01016() As String
            Get
                Return ResourceManager.GetString("ComStr01016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01017() As String
            Get
                Return ResourceManager.GetString("ComStr01017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01018() As String
            Get
                Return ResourceManager.GetString("ComStr01018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01019() As String
            Get
                Return ResourceManager.GetString("ComStr01019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01020() As String
            Get
                Return ResourceManager.GetString("ComStr01020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr01021() As String
            Get
                Return ResourceManager.GetString("ComStr01021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10000() As String
            Get
                Return ResourceManager.GetString("ComStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10001() As String
            Get
                Return ResourceManager.GetString("ComStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10002() As String
            Get
                Return ResourceManager.GetString("ComStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10003() As String
            Get
                Return ResourceManager.GetString("ComStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10004() As String
            Get
                Return ResourceManager.GetString("ComStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10005() As String
            Get
                Return ResourceManager.GetString("ComStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10006() As String
            Get
                Return ResourceManager.GetString("ComStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10007() As String
            Get
                Return ResourceManager.GetString("ComStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10008() As String
            Get
                Return ResourceManager.GetString("ComStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10009() As String
            Get
                Return ResourceManager.GetString("ComStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10010() As String
            Get
                Return ResourceManager.GetString("ComStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10011() As String
            Get
                Return ResourceManager.GetString("ComStr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10012() As String
            Get
                Return ResourceManager.GetString("ComStr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10013() As String
            Get
                Return ResourceManager.GetString("ComStr10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10014() As String
            Get
                Return ResourceManager.GetString("ComStr10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10015() As String
            Get
                Return ResourceManager.GetString("ComStr10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10016() As String
            Get
                Return ResourceManager.GetString("ComStr10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10017() As String
            Get
                Return ResourceManager.GetString("ComStr10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10018() As String
            Get
                Return ResourceManager.GetString("ComStr10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10019() As String
            Get
                Return ResourceManager.GetString("ComStr10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10020() As String
            Get
                Return ResourceManager.GetString("ComStr10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10021() As String
            Get
                Return ResourceManager.GetString("ComStr10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10022() As String
            Get
                Return ResourceManager.GetString("ComStr10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10023() As String
            Get
                Return ResourceManager.GetString("ComStr10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10024() As String
            Get
                Return ResourceManager.GetString("ComStr10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10025() As String
            Get
                Return ResourceManager.GetString("ComStr10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10100() As String
            Get
                Return ResourceManager.GetString("ComStr10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr10101() As String
            Get
                Return ResourceManager.GetString("ComStr10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11000() As String
            Get
                Return ResourceManager.GetString("ComStr11000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11001() As String
            Get
                Return ResourceManager.GetString("ComStr11001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11002() As String
            Get
                Return ResourceManager.GetString("ComStr11002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11003() As String
            Get
                Return ResourceManager.GetString("ComStr11003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11004() As String
            Get
                Return ResourceManager.GetString("ComStr11004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11005() As String
            Get
                Return ResourceManager.GetString("ComStr11005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11006() As String
            Get
                Return ResourceManager.GetString("ComStr11006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11007() As String
            Get
                Return ResourceManager.GetString("ComStr11007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11008() As String
            Get
                Return ResourceManager.GetString("ComStr11008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11009() As String
            Get
                Return ResourceManager.GetString("ComStr11009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11010() As String
            Get
                Return ResourceManager.GetString("ComStr11010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11011() As String
            Get
                Return ResourceManager.GetString("ComStr11011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11012() As String
            Get
                Return ResourceManager.GetString("ComStr11012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11013() As String
            Get
                Return ResourceManager.GetString("ComStr11013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11014() As String
            Get
                Return ResourceManager.GetString("ComStr11014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11015() As String
            Get
                Return ResourceManager.GetString("ComStr11015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11016() As String
            Get
                Return ResourceManager.GetString("ComStr11016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11017() As String
            Get
                Return ResourceManager.GetString("ComStr11017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11018() As String
            Get
                Return ResourceManager.GetString("ComStr11018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11019() As String
            Get
                Return ResourceManager.GetString("ComStr11019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11020() As String
            Get
                Return ResourceManager.GetString("ComStr11020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ComStr11021() As String
            Get
                Return ResourceManager.GetString("ComStr11021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property ConectNG() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ConectNG", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property CprmStr00000() As String
            Get
                Return ResourceManager.GetString("CprmStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr00001() As String
            Get
                Return ResourceManager.GetString("CprmStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr00002() As String
            Get
                Return ResourceManager.GetString("CprmStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr00003() As String
            Get
                Return ResourceManager.GetString("CprmStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr00004() As String
            Get
                Return ResourceManager.GetString("CprmStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr00005() As String
            Get
                Return ResourceManager.GetString("CprmStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr10000() As String
            Get
                Return ResourceManager.GetString("CprmStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr10001() As String
            Get
                Return ResourceManager.GetString("CprmStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr10002() As String
            Get
                Return ResourceManager.GetString("CprmStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr10003() As String
            Get
                Return ResourceManager.GetString("CprmStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr10004() As String
            Get
                Return ResourceManager.GetString("CprmStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property CprmStr10005() As String
            Get
                Return ResourceManager.GetString("CprmStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin00() As String
            Get
                Return ResourceManager.GetString("DataSizeSin00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin01() As String
            Get
                Return ResourceManager.GetString("DataSizeSin01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin02() As String
            Get
                Return ResourceManager.GetString("DataSizeSin02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin04() As String
            Get
                Return ResourceManager.GetString("DataSizeSin04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin06() As String
            Get
                Return ResourceManager.GetString("DataSizeSin06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin08() As String
            Get
                Return ResourceManager.GetString("DataSizeSin08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin0A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin0A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin0C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin0C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin0E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin0E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin10() As String
            Get
                Return ResourceManager.GetString("DataSizeSin10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin12() As String
            Get
                Return ResourceManager.GetString("DataSizeSin12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin14() As String
            Get
                Return ResourceManager.GetString("DataSizeSin14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin16() As String
            Get
                Return ResourceManager.GetString("DataSizeSin16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin18() As String
            Get
                Return ResourceManager.GetString("DataSizeSin18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin1A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin1A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin1C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin1C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin1E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin1E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin1F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin1F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin20() As String
            Get
                Return ResourceManager.GetString("DataSizeSin20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin21() As String
            Get
                Return ResourceManager.GetString("DataSizeSin21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin22() As String
            Get
                Return ResourceManager.GetString("DataSizeSin22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin23() As String
            Get
                Return ResourceManager.GetString("DataSizeSin23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin24() As String
            Get
                Return ResourceManager.GetString("DataSizeSin24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin26() As String
            Get
                Return ResourceManager.GetString("DataSizeSin26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin27() As String
            Get
                Return ResourceManager.GetString("DataSizeSin27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin28() As String
            Get
                Return ResourceManager.GetString("DataSizeSin28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin29() As String
            Get
                Return ResourceManager.GetString("DataSizeSin29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin2A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin2A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin2B() As String
            Get
                Return ResourceManager.GetString("DataSizeSin2B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin2C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin2C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin2D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin2D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin2E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin2E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin2F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin2F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin30() As String
            Get
                Return ResourceManager.GetString("DataSizeSin30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin31() As String
            Get
                Return ResourceManager.GetString("DataSizeSin31", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin32() As String
            Get
                Return ResourceManager.GetString("DataSizeSin32", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin33() As String
            Get
                Return ResourceManager.GetString("DataSizeSin33", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin34() As String
            Get
                Return ResourceManager.GetString("DataSizeSin34", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin36() As String
            Get
                Return ResourceManager.GetString("DataSizeSin36", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin38() As String
            Get
                Return ResourceManager.GetString("DataSizeSin38", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin3A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin3A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin3B() As String
            Get
                Return ResourceManager.GetString("DataSizeSin3B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin3C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin3C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin3D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin3D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin3E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin3E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin3F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin3F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin40() As String
            Get
                Return ResourceManager.GetString("DataSizeSin40", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin41() As String
            Get
                Return ResourceManager.GetString("DataSizeSin41", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin42() As String
            Get
                Return ResourceManager.GetString("DataSizeSin42", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin44() As String
            Get
                Return ResourceManager.GetString("DataSizeSin44", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin46() As String
            Get
                Return ResourceManager.GetString("DataSizeSin46", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin47() As String
            Get
                Return ResourceManager.GetString("DataSizeSin47", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin48() As String
            Get
                Return ResourceManager.GetString("DataSizeSin48", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin4A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin4A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin4B() As String
            Get
                Return ResourceManager.GetString("DataSizeSin4B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin4C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin4C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin4D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin4D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin4E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin4E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin4F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin4F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin50() As String
            Get
                Return ResourceManager.GetString("DataSizeSin50", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin51() As String
            Get
                Return ResourceManager.GetString("DataSizeSin51", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin52() As String
            Get
                Return ResourceManager.GetString("DataSizeSin52", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin53() As String
            Get
                Return ResourceManager.GetString("DataSizeSin53", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin54() As String
            Get
                Return ResourceManager.GetString("DataSizeSin54", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin55() As String
            Get
                Return ResourceManager.GetString("DataSizeSin55", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin56() As String
            Get
                Return ResourceManager.GetString("DataSizeSin56", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin57() As String
            Get
                Return ResourceManager.GetString("DataSizeSin57", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin58() As String
            Get
                Return ResourceManager.GetString("DataSizeSin58", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin59() As String
            Get
                Return ResourceManager.GetString("DataSizeSin59", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin5A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin5A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin5B() As String
            Get
                Return ResourceManager.GetString("DataSizeSin5B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin5C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin5C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin5D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin5D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin5E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin5E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin5F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin5F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin60() As String
            Get
                Return ResourceManager.GetString("DataSizeSin60", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin61() As String
            Get
                Return ResourceManager.GetString("DataSizeSin61", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin62() As String
            Get
                Return ResourceManager.GetString("DataSizeSin62", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin63() As String
            Get
                Return ResourceManager.GetString("DataSizeSin63", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin64() As String
            Get
                Return ResourceManager.GetString("DataSizeSin64", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin65() As String
            Get
                Return ResourceManager.GetString("DataSizeSin65", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin66() As String
            Get
                Return ResourceManager.GetString("DataSizeSin66", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin67() As String
            Get
                Return ResourceManager.GetString("DataSizeSin67", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin68() As String
            Get
                Return ResourceManager.GetString("DataSizeSin68", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin69() As String
            Get
                Return ResourceManager.GetString("DataSizeSin69", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin6A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin6A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin6B() As String
            Get
                Return ResourceManager.GetString("DataSizeSin6B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin6C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin6C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin6D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin6D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin6E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin6E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin6F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin6F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin70() As String
            Get
                Return ResourceManager.GetString("DataSizeSin70", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin72() As String
            Get
                Return ResourceManager.GetString("DataSizeSin72", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin73() As String
            Get
                Return ResourceManager.GetString("DataSizeSin73", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin74() As String
            Get
                Return ResourceManager.GetString("DataSizeSin74", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin75() As String
            Get
                Return ResourceManager.GetString("DataSizeSin75", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin76() As String
            Get
                Return ResourceManager.GetString("DataSizeSin76", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin78() As String
            Get
                Return ResourceManager.GetString("DataSizeSin78", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin7A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin7A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin7C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin7C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin7E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin7E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin80() As String
            Get
                Return ResourceManager.GetString("DataSizeSin80", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin82() As String
            Get
                Return ResourceManager.GetString("DataSizeSin82", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin84() As String
            Get
                Return ResourceManager.GetString("DataSizeSin84", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin85() As String
            Get
                Return ResourceManager.GetString("DataSizeSin85", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin86() As String
            Get
                Return ResourceManager.GetString("DataSizeSin86", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin88() As String
            Get
                Return ResourceManager.GetString("DataSizeSin88", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin89() As String
            Get
                Return ResourceManager.GetString("DataSizeSin89", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin8A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin8A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin8C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin8C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin8D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin8D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin8E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin8E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin8F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin8F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin90() As String
            Get
                Return ResourceManager.GetString("DataSizeSin90", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin91() As String
            Get
                Return ResourceManager.GetString("DataSizeSin91", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin92() As String
            Get
                Return ResourceManager.GetString("DataSizeSin92", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin93() As String
            Get
                Return ResourceManager.GetString("DataSizeSin93", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin94() As String
            Get
                Return ResourceManager.GetString("DataSizeSin94", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin95() As String
            Get
                Return ResourceManager.GetString("DataSizeSin95", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
