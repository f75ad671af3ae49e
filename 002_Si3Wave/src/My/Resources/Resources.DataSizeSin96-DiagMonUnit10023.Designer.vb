Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property DataSizeSin96() As String
            Get
                Return ResourceManager.GetString("DataSizeSin96", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin97() As String
            Get
                Return ResourceManager.GetString("DataSizeSin97", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin98() As String
            Get
                Return ResourceManager.GetString("DataSizeSin98", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin99() As String
            Get
                Return ResourceManager.GetString("DataSizeSin99", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin9A() As String
            Get
                Return ResourceManager.GetString("DataSizeSin9A", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin9B() As String
            Get
                Return ResourceManager.GetString("DataSizeSin9B", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin9C() As String
            Get
                Return ResourceManager.GetString("DataSizeSin9C", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin9D() As String
            Get
                Return ResourceManager.GetString("DataSizeSin9D", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin9E() As String
            Get
                Return ResourceManager.GetString("DataSizeSin9E", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSin9F() As String
            Get
                Return ResourceManager.GetString("DataSizeSin9F", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinA0() As String
            Get
                Return ResourceManager.GetString("DataSizeSinA0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinA2() As String
            Get
                Return ResourceManager.GetString("DataSizeSinA2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinA4() As String
            Get
                Return ResourceManager.GetString("DataSizeSinA4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinA6() As String
            Get
                Return ResourceManager.GetString("DataSizeSinA6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinA8() As String
            Get
                Return ResourceManager.GetString("DataSizeSinA8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinAA() As String
            Get
                Return ResourceManager.GetString("DataSizeSinAA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinAC() As String
            Get
                Return ResourceManager.GetString("DataSizeSinAC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinAE() As String
            Get
                Return ResourceManager.GetString("DataSizeSinAE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB0() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB1() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB2() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB3() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB4() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB5() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB6() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB7() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB8() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinB9() As String
            Get
                Return ResourceManager.GetString("DataSizeSinB9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinBA() As String
            Get
                Return ResourceManager.GetString("DataSizeSinBA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinBB() As String
            Get
                Return ResourceManager.GetString("DataSizeSinBB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinBC() As String
            Get
                Return ResourceManager.GetString("DataSizeSinBC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinBD() As String
            Get
                Return ResourceManager.GetString("DataSizeSinBD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinBE() As String
            Get
                Return ResourceManager.GetString("DataSizeSinBE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinBF() As String
            Get
                Return ResourceManager.GetString("DataSizeSinBF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinC0() As String
            Get
                Return ResourceManager.GetString("DataSizeSinC0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinC2() As String
            Get
                Return ResourceManager.GetString("DataSizeSinC2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinC4() As String
            Get
                Return ResourceManager.GetString("DataSizeSinC4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinC6() As String
            Get
                Return ResourceManager.GetString("DataSizeSinC6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinC8() As String
            Get
                Return ResourceManager.GetString("DataSizeSinC8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinCA() As String
            Get
                Return ResourceManager.GetString("DataSizeSinCA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinCC() As String
            Get
                Return ResourceManager.GetString("DataSizeSinCC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinCE() As String
            Get
                Return ResourceManager.GetString("DataSizeSinCE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinD0() As String
            Get
                Return ResourceManager.GetString("DataSizeSinD0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinD2() As String
            Get
                Return ResourceManager.GetString("DataSizeSinD2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinD4() As String
            Get
                Return ResourceManager.GetString("DataSizeSinD4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinD6() As String
            Get
                Return ResourceManager.GetString("DataSizeSinD6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinD8() As String
            Get
                Return ResourceManager.GetString("DataSizeSinD8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinDA() As String
            Get
                Return ResourceManager.GetString("DataSizeSinDA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinDC() As String
            Get
                Return ResourceManager.GetString("DataSizeSinDC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinDE() As String
            Get
                Return ResourceManager.GetString("DataSizeSinDE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinDF() As String
            Get
                Return ResourceManager.GetString("DataSizeSinDF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE0() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE1() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE2() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE3() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE4() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE5() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE6() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE7() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE8() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinE9() As String
            Get
                Return ResourceManager.GetString("DataSizeSinE9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinEA() As String
            Get
                Return ResourceManager.GetString("DataSizeSinEA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinEC() As String
            Get
                Return ResourceManager.GetString("DataSizeSinEC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinED() As String
            Get
                Return ResourceManager.GetString("DataSizeSinED", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinEE() As String
            Get
                Return ResourceManager.GetString("DataSizeSinEE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinEF() As String
            Get
                Return ResourceManager.GetString("DataSizeSinEF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF0() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF0", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF1() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF2() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF3() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF4() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF4", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF5() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF5", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF6() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF6", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF7() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF7", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF8() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF8", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinF9() As String
            Get
                Return ResourceManager.GetString("DataSizeSinF9", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinFA() As String
            Get
                Return ResourceManager.GetString("DataSizeSinFA", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinFB() As String
            Get
                Return ResourceManager.GetString("DataSizeSinFB", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinFC() As String
            Get
                Return ResourceManager.GetString("DataSizeSinFC", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinFD() As String
            Get
                Return ResourceManager.GetString("DataSizeSinFD", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinFE() As String
            Get
                Return ResourceManager.GetString("DataSizeSinFE", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DataSizeSinFF() As String
            Get
                Return ResourceManager.GetString("DataSizeSinFF", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr00002() As String
            Get
                Return ResourceManager.GetString("DeviceStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr00003() As String
            Get
                Return ResourceManager.GetString("DeviceStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr00004() As String
            Get
                Return ResourceManager.GetString("DeviceStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr00005() As String
            Get
                Return ResourceManager.GetString("DeviceStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr00006() As String
            Get
                Return ResourceManager.GetString("DeviceStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr10002() As String
            Get
                Return ResourceManager.GetString("DeviceStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr10003() As String
            Get
                Return ResourceManager.GetString("DeviceStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr10004() As String
            Get
                Return ResourceManager.GetString("DeviceStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr10005() As String
            Get
                Return ResourceManager.GetString("DeviceStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DeviceStr10006() As String
            Get
                Return ResourceManager.GetString("DeviceStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00000() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00001() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00002() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00003() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00004() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00005() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00006() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00007() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00008() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00009() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00010() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00011() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00012() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00013() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00014() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00015() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00016() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00017() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00018() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00019() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00020() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00021() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00022() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonAdr00023() As String
            Get
                Return ResourceManager.GetString("DiagMonAdr00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonFile00000() As String
            Get
                Return ResourceManager.GetString("DiagMonFile00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonFile00001() As String
            Get
                Return ResourceManager.GetString("DiagMonFile00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonFile10000() As String
            Get
                Return ResourceManager.GetString("DiagMonFile10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonFile10001() As String
            Get
                Return ResourceManager.GetString("DiagMonFile10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00000() As String
            Get
                Return ResourceManager.GetString("DiagMonName00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00001() As String
            Get
                Return ResourceManager.GetString("DiagMonName00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00002() As String
            Get
                Return ResourceManager.GetString("DiagMonName00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00003() As String
            Get
                Return ResourceManager.GetString("DiagMonName00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00004() As String
            Get
                Return ResourceManager.GetString("DiagMonName00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00005() As String
            Get
                Return ResourceManager.GetString("DiagMonName00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00006() As String
            Get
                Return ResourceManager.GetString("DiagMonName00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00007() As String
            Get
                Return ResourceManager.GetString("DiagMonName00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00008() As String
            Get
                Return ResourceManager.GetString("DiagMonName00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00009() As String
            Get
                Return ResourceManager.GetString("DiagMonName00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00010() As String
            Get
                Return ResourceManager.GetString("DiagMonName00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00011() As String
            Get
                Return ResourceManager.GetString("DiagMonName00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00012() As String
            Get
                Return ResourceManager.GetString("DiagMonName00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00013() As String
            Get
                Return ResourceManager.GetString("DiagMonName00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00014() As String
            Get
                Return ResourceManager.GetString("DiagMonName00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00015() As String
            Get
                Return ResourceManager.GetString("DiagMonName00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00016() As String
            Get
                Return ResourceManager.GetString("DiagMonName00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00017() As String
            Get
                Return ResourceManager.GetString("DiagMonName00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00018() As String
            Get
                Return ResourceManager.GetString("DiagMonName00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00019() As String
            Get
                Return ResourceManager.GetString("DiagMonName00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00020() As String
            Get
                Return ResourceManager.GetString("DiagMonName00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00021() As String
            Get
                Return ResourceManager.GetString("DiagMonName00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00022() As String
            Get
                Return ResourceManager.GetString("DiagMonName00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName00023() As String
            Get
                Return ResourceManager.GetString("DiagMonName00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10000() As String
            Get
                Return ResourceManager.GetString("DiagMonName10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10001() As String
            Get
                Return ResourceManager.GetString("DiagMonName10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10002() As String
            Get
                Return ResourceManager.GetString("DiagMonName10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10003() As String
            Get
                Return ResourceManager.GetString("DiagMonName10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10004() As String
            Get
                Return ResourceManager.GetString("DiagMonName10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10005() As String
            Get
                Return ResourceManager.GetString("DiagMonName10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10006() As String
            Get
                Return ResourceManager.GetString("DiagMonName10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10007() As String
            Get
                Return ResourceManager.GetString("DiagMonName10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10008() As String
            Get
                Return ResourceManager.GetString("DiagMonName10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10009() As String
            Get
                Return ResourceManager.GetString("DiagMonName10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10010() As String
            Get
                Return ResourceManager.GetString("DiagMonName10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10011() As String
            Get
                Return ResourceManager.GetString("DiagMonName10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10012() As String
            Get
                Return ResourceManager.GetString("DiagMonName10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10013() As String
            Get
                Return ResourceManager.GetString("DiagMonName10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10014() As String
            Get
                Return ResourceManager.GetString("DiagMonName10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10015() As String
            Get
                Return ResourceManager.GetString("DiagMonName10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10016() As String
            Get
                Return ResourceManager.GetString("DiagMonName10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10017() As String
            Get
                Return ResourceManager.GetString("DiagMonName10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10018() As String
            Get
                Return ResourceManager.GetString("DiagMonName10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10019() As String
            Get
                Return ResourceManager.GetString("DiagMonName10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10020() As String
            Get
                Return ResourceManager.GetString("DiagMonName10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10021() As String
            Get
                Return ResourceManager.GetString("DiagMonName10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10022() As String
            Get
                Return ResourceManager.GetString("DiagMonName10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonName10023() As String
            Get
                Return ResourceManager.GetString("DiagMonName10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00000() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00001() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00002() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00003() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00004() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00005() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr00006() As String
            Get
                Return ResourceManager.GetString("DiagMonStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10000() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10001() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10002() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10003() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10004() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10005() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonStr10006() As String
            Get
                Return ResourceManager.GetString("DiagMonStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00000() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00001() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00002() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00003() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00004() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00005() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00006() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00007() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00008() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00009() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00010() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00011() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00012() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00013() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00014() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00015() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00016() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00017() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00018() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00019() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00020() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00021() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00022() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit00023() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10000() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10001() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10002() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10003() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10004() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10005() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10006() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10007() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10008() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10009() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10010() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10011() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10012() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10013() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10014() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10015() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10016() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10017() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10018() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10019() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10020() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10021() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10022() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property DiagMonUnit10023() As String
            Get
                Return ResourceManager.GetString("DiagMonUnit10023", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
