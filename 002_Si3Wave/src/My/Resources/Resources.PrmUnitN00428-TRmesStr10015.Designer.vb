Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Module Resources

        Public ReadOnly Property PrmUnitN00428() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00428", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00429() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00429", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00430() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00430", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00431() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00431", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00432() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00432", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00433() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00433", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00434() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00434", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00435() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00435", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00436() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00436", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00437() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00437", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00438() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00438", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00439() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00439", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10000() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10001() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10002() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10003() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10004() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10005() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10006() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10007() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10008() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10009() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10010() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10011() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10012() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10013() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10014() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10015() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10016() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10017() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10018() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10019() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10020() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10100() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10101() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10102() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10103() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10104() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10105() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10106() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10107() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10108() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10109() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10110() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10111() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10112() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10112", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10113() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10113", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10114() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10114", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10115() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10115", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10116() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10116", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10117() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10117", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10118() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10118", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10119() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10119", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10120() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10120", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10121() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10121", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10122() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10122", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10123() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10123", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10124() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10124", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10125() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10125", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10126() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10126", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN101261() As String
            Get
                Return ResourceManager.GetString("PrmUnitN101261", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10200() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10201() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10202() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10203() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10204() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10205() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10206() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10207() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10208() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10209() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10210() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10211() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10212() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10213() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10214() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10214", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10215() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10215", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10216() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10216", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10217() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10217", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10218() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10218", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10219() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10219", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10220() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10220", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10221() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10221", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10300() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10301() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10302() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10303() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10303", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10304() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10304", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10305() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10305", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10306() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10306", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10307() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10307", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10308() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10308", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10309() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10309", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10310() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10310", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10311() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10311", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10312() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10312", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10313() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10313", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10314() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10314", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10315() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10315", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10316() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10316", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10317() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10317", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10400() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10401() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10402() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10402", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10403() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10403", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10404() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10404", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10405() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10405", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10406() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10406", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10407() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10407", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10408() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10408", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10409() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10409", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10410() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10410", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10411() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10411", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10412() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10412", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10413() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10413", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10414() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10414", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10415() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10415", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10416() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10416", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10417() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10417", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10418() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10418", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10419() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10419", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10420() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10420", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10421() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10421", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10422() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10422", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10423() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10423", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10424() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10424", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10425() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10425", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10426() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10426", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10427() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10427", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10428() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10428", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10429() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10429", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10430() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10430", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10431() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10431", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10432() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10432", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10433() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10433", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10434() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10434", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10435() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10435", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10436() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10436", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10437() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10437", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10438() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10438", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN10439() As String
            Get
                Return ResourceManager.GetString("PrmUnitN10439", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Si() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Si", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property Si3() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Si3", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property Sisuper() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Sisuper", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property SiWaveInspectVer() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("SiWaveInspectVer", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property SiWaveIntegral() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("SiWaveIntegral", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Public ReadOnly Property SprmStr00000() As String
            Get
                Return ResourceManager.GetString("SprmStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property SprmStr10000() As String
            Get
                Return ResourceManager.GetString("SprmStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00000() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00001() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00002() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00003() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00004() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00005() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption00006() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10000() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10001() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10002() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10003() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10004() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10005() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueLimitOption10006() As String
            Get
                Return ResourceManager.GetString("TorqueLimitOption10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00000() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00001() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00002() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00003() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00004() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00005() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00006() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00007() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00008() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00009() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00010() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch00011() As String
            Get
                Return ResourceManager.GetString("TorqueResearch00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10000() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10001() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10002() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10003() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10004() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10005() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10006() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10007() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10008() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10009() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10010() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TorqueResearch10011() As String
            Get
                Return ResourceManager.GetString("TorqueResearch10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00000() As String
            Get
                Return ResourceManager.GetString("TRmesStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00001() As String
            Get
                Return ResourceManager.GetString("TRmesStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00002() As String
            Get
                Return ResourceManager.GetString("TRmesStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00003() As String
            Get
                Return ResourceManager.GetString("TRmesStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00004() As String
            Get
                Return ResourceManager.GetString("TRmesStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00005() As String
            Get
                Return ResourceManager.GetString("TRmesStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00006() As String
            Get
                Return ResourceManager.GetString("TRmesStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00007() As String
            Get
                Return ResourceManager.GetString("TRmesStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00008() As String
            Get
                Return ResourceManager.GetString("TRmesStr00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00009() As String
            Get
                Return ResourceManager.GetString("TRmesStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00010() As String
            Get
                Return ResourceManager.GetString("TRmesStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00011() As String
            Get
                Return ResourceManager.GetString("TRmesStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00012() As String
            Get
                Return ResourceManager.GetString("TRmesStr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00013() As String
            Get
                Return ResourceManager.GetString("TRmesStr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00014() As String
            Get
                Return ResourceManager.GetString("TRmesStr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00015() As String
            Get
                Return ResourceManager.GetString("TRmesStr00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00016() As String
            Get
                Return ResourceManager.GetString("TRmesStr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00017() As String
            Get
                Return ResourceManager.GetString("TRmesStr00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00018() As String
            Get
                Return ResourceManager.GetString("TRmesStr00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00019() As String
            Get
                Return ResourceManager.GetString("TRmesStr00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00020() As String
            Get
                Return ResourceManager.GetString("TRmesStr00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00021() As String
            Get
                Return ResourceManager.GetString("TRmesStr00021", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00022() As String
            Get
                Return ResourceManager.GetString("TRmesStr00022", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr00023() As String
            Get
                Return ResourceManager.GetString("TRmesStr00023", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10000() As String
            Get
                Return ResourceManager.GetString("TRmesStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10001() As String
            Get
                Return ResourceManager.GetString("TRmesStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10002() As String
            Get
                Return ResourceManager.GetString("TRmesStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10003() As String
            Get
                Return ResourceManager.GetString("TRmesStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10004() As String
            Get
                Return ResourceManager.GetString("TRmesStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10005() As String
            Get
                Return ResourceManager.GetString("TRmesStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10006() As String
            Get
                Return ResourceManager.GetString("TRmesStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10007() As String
            Get
                Return ResourceManager.GetString("TRmesStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10008() As String
            Get
                Return ResourceManager.GetString("TRmesStr10008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10009() As String
            Get
                Return ResourceManager.GetString("TRmesStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10010() As String
            Get
                Return ResourceManager.GetString("TRmesStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10011() As String
            Get
                Return ResourceManager.GetString("TRmesStr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10012() As String
            Get
                Return ResourceManager.GetString("TRmesStr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10013() As String
            Get
                Return ResourceManager.GetString("TRmesStr10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10014() As String
            Get
                Return ResourceManager.GetString("TRmesStr10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property TRmesStr10015() As String
            Get
                Return ResourceManager.GetString("TRmesStr10015", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
