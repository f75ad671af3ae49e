Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property PrmDetailN00427() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00427", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00428() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00428", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00429() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00429", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00430() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00430", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00431() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00431", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00432() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00432", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00433() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00433", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00434() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00434", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00435() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00435", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00436() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00436", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00437() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00437", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00438() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00438", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN00439() As String
            Get
                Return ResourceManager.GetString("PrmDetailN00439", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10000() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10001() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10002() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10003() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10004() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10005() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10006() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10007() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10008() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10009() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10010() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10011() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10012() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10013() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10014() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10015() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10016() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10017() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10018() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10019() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10020() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10100() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10101() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10102() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10103() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10104() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10105() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10106() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10107() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10108() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10109() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10110() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10111() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10112() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10112", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10113() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10113", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10114() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10114", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10115() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10115", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10116() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10116", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10117() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10117", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10118() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10118", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10119() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10119", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10120() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10120", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10121() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10121", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10122() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10122", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10123() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10123", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10124() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10124", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10125() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10125", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10126() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10126", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10127() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10127", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10200() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10201() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10202() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10203() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10204() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10205() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10206() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10207() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10208() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10209() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10210() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10211() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10212() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10213() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10214() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10214", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10215() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10215", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10216() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10216", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10217() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10217", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10218() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10218", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10219() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10219", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10220() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10220", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10221() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10221", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10300() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10301() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10302() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10303() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10303", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10304() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10304", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10305() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10305", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10306() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10306", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10307() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10307", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10308() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10308", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10309() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10309", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10310() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10310", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10311() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10311", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10312() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10312", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10313() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10313", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10314() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10314", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10315() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10315", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10400() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10401() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10402() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10402", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10403() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10403", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10404() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10404", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10405() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10405", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10406() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10406", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10407() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10407", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10408() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10408", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10409() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10409", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10410() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10410", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10411() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10411", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10412() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10412", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10413() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10413", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10414() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10414", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10415() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10415", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10416() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10416", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10417() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10417", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10418() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10418", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10419() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10419", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10420() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10420", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10421() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10421", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10422() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10422", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10423() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10423", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10424() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10424", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10425() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10425", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10426() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10426", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10427() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10427", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10428() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10428", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10429() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10429", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10430() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10430", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10431() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10431", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10432() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10432", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10433() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10433", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10434() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10434", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10435() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10435", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10436() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10436", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10437() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10437", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10438() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10438", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmDetailN10439() As String
            Get
                Return ResourceManager.GetString("PrmDetailN10439", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00000() As String
            Get
                Return ResourceManager.GetString("PrmFile00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00001() As String
            Get
                Return ResourceManager.GetString("PrmFile00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00002() As String
            Get
                Return ResourceManager.GetString("PrmFile00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00003() As String
            Get
                Return ResourceManager.GetString("PrmFile00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00004() As String
            Get
                Return ResourceManager.GetString("PrmFile00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00005() As String
            Get
                Return ResourceManager.GetString("PrmFile00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile00006() As String
            Get
                Return ResourceManager.GetString("PrmFile00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10000() As String
            Get
                Return ResourceManager.GetString("PrmFile10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10001() As String
            Get
                Return ResourceManager.GetString("PrmFile10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10002() As String
            Get
                Return ResourceManager.GetString("PrmFile10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10003() As String
            Get
                Return ResourceManager.GetString("PrmFile10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10004() As String
            Get
                Return ResourceManager.GetString("PrmFile10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10005() As String
            Get
                Return ResourceManager.GetString("PrmFile10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmFile10006() As String
            Get
                Return ResourceManager.GetString("PrmFile10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00000() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00001() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00002() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00003() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00004() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00005() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00006() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00007() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00008() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00009() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00010() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00011() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00012() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00013() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00014() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00015() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00016() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00017() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00018() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00019() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00020() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00100() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00101() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00102() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00103() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00104() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00105() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00106() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00107() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00108() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00109() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00110() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00111() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00112() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00112", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00113() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00113", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00114() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00114", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00115() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00115", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00116() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00116", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00117() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00117", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00118() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00118", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00119() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00119", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00120() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00120", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00121() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00121", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00122() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00122", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00123() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00123", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00124() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00124", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00125() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00125", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00126() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00126", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00127() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00127", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00200() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00201() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00202() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00203() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00204() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00205() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00206() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00207() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00208() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00209() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00210() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00211() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00212() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00213() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00214() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00214", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00215() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00215", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00216() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00216", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00217() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00217", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00218() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00218", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00219() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00219", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00220() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00220", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00221() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00221", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
