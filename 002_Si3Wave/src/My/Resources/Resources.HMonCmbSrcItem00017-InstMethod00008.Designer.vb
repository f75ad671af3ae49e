Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property HMonCmbSrcItem00017() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00018() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00019() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem00020() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10000() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10001() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10002() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10003() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10004() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10005() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10006() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10007() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10008() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10009() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10010() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10011() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10012() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10013() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10014() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10015() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10016() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10017() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10018() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10019() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbSrcItem10020() As String
            Get
                Return ResourceManager.GetString("HMonCmbSrcItem10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00000() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00001() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00002() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00003() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00004() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00005() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00006() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00007() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00008() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00009() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00010() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00011() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00012() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem00013() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10000() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10001() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10002() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10003() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10004() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10005() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10006() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10007() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10008() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10009() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10010() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10011() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10012() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbStatusItem10013() As String
            Get
                Return ResourceManager.GetString("HMonCmbStatusItem10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbTrgEdge00000() As String
            Get
                Return ResourceManager.GetString("HMonCmbTrgEdge00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbTrgEdge00001() As String
            Get
                Return ResourceManager.GetString("HMonCmbTrgEdge00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbTrgEdge10000() As String
            Get
                Return ResourceManager.GetString("HMonCmbTrgEdge10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonCmbTrgEdge10001() As String
            Get
                Return ResourceManager.GetString("HMonCmbTrgEdge10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonFile00000() As String
            Get
                Return ResourceManager.GetString("HMonFile00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonFile00001() As String
            Get
                Return ResourceManager.GetString("HMonFile00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonFile10000() As String
            Get
                Return ResourceManager.GetString("HMonFile10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonFile10001() As String
            Get
                Return ResourceManager.GetString("HMonFile10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonMsg00000() As String
            Get
                Return ResourceManager.GetString("HMonMsg00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonMsg10000() As String
            Get
                Return ResourceManager.GetString("HMonMsg10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00000() As String
            Get
                Return ResourceManager.GetString("HMonStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00001() As String
            Get
                Return ResourceManager.GetString("HMonStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00002() As String
            Get
                Return ResourceManager.GetString("HMonStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00003() As String
            Get
                Return ResourceManager.GetString("HMonStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00004() As String
            Get
                Return ResourceManager.GetString("HMonStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00005() As String
            Get
                Return ResourceManager.GetString("HMonStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00006() As String
            Get
                Return ResourceManager.GetString("HMonStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00007() As String
            Get
                Return ResourceManager.GetString("HMonStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00008() As String
            Get
                Return ResourceManager.GetString("HMonStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00009() As String
            Get
                Return ResourceManager.GetString("HMonStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00010() As String
            Get
                Return ResourceManager.GetString("HMonStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00011() As String
            Get
                Return ResourceManager.GetString("HMonStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00012() As String
            Get
                Return ResourceManager.GetString("HMonStr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00013() As String
            Get
                Return ResourceManager.GetString("HMonStr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00014() As String
            Get
                Return ResourceManager.GetString("HMonStr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00016() As String
            Get
                Return ResourceManager.GetString("HMonStr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00017() As String
            Get
                Return ResourceManager.GetString("HMonStr00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00018() As String
            Get
                Return ResourceManager.GetString("HMonStr00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00019() As String
            Get
                Return ResourceManager.GetString("HMonStr00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00020() As String
            Get
                Return ResourceManager.GetString("HMonStr00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00021() As String
            Get
                Return ResourceManager.GetString("HMonStr00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00022() As String
            Get
                Return ResourceManager.GetString("HMonStr00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00023() As String
            Get
                Return ResourceManager.GetString("HMonStr00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00024() As String
            Get
                Return ResourceManager.GetString("HMonStr00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00025() As String
            Get
                Return ResourceManager.GetString("HMonStr00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00026() As String
            Get
                Return ResourceManager.GetString("HMonStr00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr00027() As String
            Get
                Return ResourceManager.GetString("HMonStr00027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10000() As String
            Get
                Return ResourceManager.GetString("HMonStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10001() As String
            Get
                Return ResourceManager.GetString("HMonStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10002() As String
            Get
                Return ResourceManager.GetString("HMonStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10003() As String
            Get
                Return ResourceManager.GetString("HMonStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10004() As String
            Get
                Return ResourceManager.GetString("HMonStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10005() As String
            Get
                Return ResourceManager.GetString("HMonStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10006() As String
            Get
                Return ResourceManager.GetString("HMonStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10007() As String
            Get
                Return ResourceManager.GetString("HMonStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10008() As String
            Get
                Return ResourceManager.GetString("HMonStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10009() As String
            Get
                Return ResourceManager.GetString("HMonStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10010() As String
            Get
                Return ResourceManager.GetString("HMonStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10011() As String
            Get
                Return ResourceManager.GetString("HMonStr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10012() As String
            Get
                Return ResourceManager.GetString("HMonStr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10013() As String
            Get
                Return ResourceManager.GetString("HMonStr10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10014() As String
            Get
                Return ResourceManager.GetString("HMonStr10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10016() As String
            Get
                Return ResourceManager.GetString("HMonStr10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10017() As String
            Get
                Return ResourceManager.GetString("HMonStr10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10018() As String
            Get
                Return ResourceManager.GetString("HMonStr10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10019() As String
            Get
                Return ResourceManager.GetString("HMonStr10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10020() As String
            Get
                Return ResourceManager.GetString("HMonStr10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10021() As String
            Get
                Return ResourceManager.GetString("HMonStr10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10022() As String
            Get
                Return ResourceManager.GetString("HMonStr10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10023() As String
            Get
                Return ResourceManager.GetString("HMonStr10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10024() As String
            Get
                Return ResourceManager.GetString("HMonStr10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10025() As String
            Get
                Return ResourceManager.GetString("HMonStr10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10026() As String
            Get
                Return ResourceManager.GetString("HMonStr10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonStr10027() As String
            Get
                Return ResourceManager.GetString("HMonStr10027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00000() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00001() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00002() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00003() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00004() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00005() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00006() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00007() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00008() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00009() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00010() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00011() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00012() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00013() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00014() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00015() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00016() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00017() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00018() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00019() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00020() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00021() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00022() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00023() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00024() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00025() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00026() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00027() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00028() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00029() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00030() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00031() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip00032() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip00032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10000() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10001() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10002() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10003() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10004() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10005() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10006() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10007() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10008() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10009() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10010() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10011() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10012() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10013() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10014() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10015() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10016() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10017() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10018() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10019() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10020() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10021() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10022() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10023() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10024() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10024", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10025() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10025", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10026() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10026", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10027() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10027", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10028() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10028", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10029() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10029", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10030() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10030", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10031() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10031", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonToolStrip10032() As String
            Get
                Return ResourceManager.GetString("HMonToolStrip10032", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWait00000() As String
            Get
                Return ResourceManager.GetString("HMonWait00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWait00001() As String
            Get
                Return ResourceManager.GetString("HMonWait00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWait10000() As String
            Get
                Return ResourceManager.GetString("HMonWait10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWait10001() As String
            Get
                Return ResourceManager.GetString("HMonWait10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWave00000() As String
            Get
                Return ResourceManager.GetString("HMonWave00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWave00001() As String
            Get
                Return ResourceManager.GetString("HMonWave00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWave10000() As String
            Get
                Return ResourceManager.GetString("HMonWave10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property HMonWave10001() As String
            Get
                Return ResourceManager.GetString("HMonWave10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfDriver00000() As String
            Get
                Return ResourceManager.GetString("InfDriver00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfDriver00001() As String
            Get
                Return ResourceManager.GetString("InfDriver00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00000() As String
            Get
                Return ResourceManager.GetString("InfMotor00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00001() As String
            Get
                Return ResourceManager.GetString("InfMotor00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00002() As String
            Get
                Return ResourceManager.GetString("InfMotor00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00003() As String
            Get
                Return ResourceManager.GetString("InfMotor00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00004() As String
            Get
                Return ResourceManager.GetString("InfMotor00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00005() As String
            Get
                Return ResourceManager.GetString("InfMotor00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00006() As String
            Get
                Return ResourceManager.GetString("InfMotor00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00050() As String
            Get
                Return ResourceManager.GetString("InfMotor00050", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00051() As String
            Get
                Return ResourceManager.GetString("InfMotor00051", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00052() As String
            Get
                Return ResourceManager.GetString("InfMotor00052", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00053() As String
            Get
                Return ResourceManager.GetString("InfMotor00053", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00054() As String
            Get
                Return ResourceManager.GetString("InfMotor00054", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00055() As String
            Get
                Return ResourceManager.GetString("InfMotor00055", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00056() As String
            Get
                Return ResourceManager.GetString("InfMotor00056", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00057() As String
            Get
                Return ResourceManager.GetString("InfMotor00057", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00080() As String
            Get
                Return ResourceManager.GetString("InfMotor00080", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor00081() As String
            Get
                Return ResourceManager.GetString("InfMotor00081", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InfMotor09000() As String
            Get
                Return ResourceManager.GetString("InfMotor09000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InputFuncSel00000() As String
            Get
                Return ResourceManager.GetString("InputFuncSel00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InputFuncSel00001() As String
            Get
                Return ResourceManager.GetString("InputFuncSel00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InputFuncSel00002() As String
            Get
                Return ResourceManager.GetString("InputFuncSel00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InputFuncSel10000() As String
            Get
                Return ResourceManager.GetString("InputFuncSel10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InputFuncSel10001() As String
            Get
                Return ResourceManager.GetString("InputFuncSel10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InputFuncSel10002() As String
            Get
                Return ResourceManager.GetString("InputFuncSel10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00000() As String
            Get
                Return ResourceManager.GetString("InstMethod00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00001() As String
            Get
                Return ResourceManager.GetString("InstMethod00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00002() As String
            Get
                Return ResourceManager.GetString("InstMethod00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00003() As String
            Get
                Return ResourceManager.GetString("InstMethod00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00004() As String
            Get
                Return ResourceManager.GetString("InstMethod00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00005() As String
            Get
                Return ResourceManager.GetString("InstMethod00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00006() As String
            Get
                Return ResourceManager.GetString("InstMethod00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00007() As String
            Get
                Return ResourceManager.GetString("InstMethod00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property InstMethod00008() As String
            Get
                Return ResourceManager.GetString("InstMethod00008", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
