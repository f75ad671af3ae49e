Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property PrmMinMaxN00300() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00301() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00302() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00303() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00303", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00304() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00304", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00305() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00305", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00306() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00306", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00307() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00307", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00308() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00308", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00309() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00309", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00310() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00310", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00311() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00311", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00312() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00312", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00313() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00313", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00314() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00314", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00315() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00315", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00316() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00316", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00317() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00317", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00400() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00401() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00402() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00402", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00403() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00403", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00404() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00404", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00405() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00405", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00406() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00406", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00407() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00407", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00408() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00408", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00409() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00409", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00410() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00410", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00411() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00411", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00412() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00412", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00413() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00413", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00414() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00414", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00415() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00415", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00416() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00416", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00417() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00417", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00418() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00418", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00419() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00419", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00420() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00420", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00421() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00421", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00422() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00422", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00423() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00423", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00424() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00424", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00425() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00425", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00426() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00426", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00427() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00427", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00428() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00428", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00429() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00429", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00430() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00430", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00431() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00431", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00432() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00432", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00433() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00433", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00434() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00434", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00435() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00435", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00436() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00436", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00437() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00437", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00438() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00438", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmMinMaxN00439() As String
            Get
                Return ResourceManager.GetString("PrmMinMaxN00439", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00000() As String
            Get
                Return ResourceManager.GetString("PrmStr00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00001() As String
            Get
                Return ResourceManager.GetString("PrmStr00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00002() As String
            Get
                Return ResourceManager.GetString("PrmStr00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00003() As String
            Get
                Return ResourceManager.GetString("PrmStr00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00004() As String
            Get
                Return ResourceManager.GetString("PrmStr00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00005() As String
            Get
                Return ResourceManager.GetString("PrmStr00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00006() As String
            Get
                Return ResourceManager.GetString("PrmStr00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00007() As String
            Get
                Return ResourceManager.GetString("PrmStr00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00009() As String
            Get
                Return ResourceManager.GetString("PrmStr00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00010() As String
            Get
                Return ResourceManager.GetString("PrmStr00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00011() As String
            Get
                Return ResourceManager.GetString("PrmStr00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00012() As String
            Get
                Return ResourceManager.GetString("PrmStr00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00013() As String
            Get
                Return ResourceManager.GetString("PrmStr00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00014() As String
            Get
                Return ResourceManager.GetString("PrmStr00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00015() As String
            Get
                Return ResourceManager.GetString("PrmStr00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00016() As String
            Get
                Return ResourceManager.GetString("PrmStr00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00100() As String
            Get
                Return ResourceManager.GetString("PrmStr00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00101() As String
            Get
                Return ResourceManager.GetString("PrmStr00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00102() As String
            Get
                Return ResourceManager.GetString("PrmStr00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00103() As String
            Get
                Return ResourceManager.GetString("PrmStr00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00104() As String
            Get
                Return ResourceManager.GetString("PrmStr00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00105() As String
            Get
                Return ResourceManager.GetString("PrmStr00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00106() As String
            Get
                Return ResourceManager.GetString("PrmStr00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00107() As String
            Get
                Return ResourceManager.GetString("PrmStr00107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00108() As String
            Get
                Return ResourceManager.GetString("PrmStr00108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00109() As String
            Get
                Return ResourceManager.GetString("PrmStr00109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr00110() As String
            Get
                Return ResourceManager.GetString("PrmStr00110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10000() As String
            Get
                Return ResourceManager.GetString("PrmStr10000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10001() As String
            Get
                Return ResourceManager.GetString("PrmStr10001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10002() As String
            Get
                Return ResourceManager.GetString("PrmStr10002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10003() As String
            Get
                Return ResourceManager.GetString("PrmStr10003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10004() As String
            Get
                Return ResourceManager.GetString("PrmStr10004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10005() As String
            Get
                Return ResourceManager.GetString("PrmStr10005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10006() As String
            Get
                Return ResourceManager.GetString("PrmStr10006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10007() As String
            Get
                Return ResourceManager.GetString("PrmStr10007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10009() As String
            Get
                Return ResourceManager.GetString("PrmStr10009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10010() As String
            Get
                Return ResourceManager.GetString("PrmStr10010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10011() As String
            Get
                Return ResourceManager.GetString("PrmStr10011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10012() As String
            Get
                Return ResourceManager.GetString("PrmStr10012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10013() As String
            Get
                Return ResourceManager.GetString("PrmStr10013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10014() As String
            Get
                Return ResourceManager.GetString("PrmStr10014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10015() As String
            Get
                Return ResourceManager.GetString("PrmStr10015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10016() As String
            Get
                Return ResourceManager.GetString("PrmStr10016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10100() As String
            Get
                Return ResourceManager.GetString("PrmStr10100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10101() As String
            Get
                Return ResourceManager.GetString("PrmStr10101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10102() As String
            Get
                Return ResourceManager.GetString("PrmStr10102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10103() As String
            Get
                Return ResourceManager.GetString("PrmStr10103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10104() As String
            Get
                Return ResourceManager.GetString("PrmStr10104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10105() As String
            Get
                Return ResourceManager.GetString("PrmStr10105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10106() As String
            Get
                Return ResourceManager.GetString("PrmStr10106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10107() As String
            Get
                Return ResourceManager.GetString("PrmStr10107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10108() As String
            Get
                Return ResourceManager.GetString("PrmStr10108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10109() As String
            Get
                Return ResourceManager.GetString("PrmStr10109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmStr10110() As String
            Get
                Return ResourceManager.GetString("PrmStr10110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00000() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00000", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00001() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00001", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00002() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00002", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00003() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00003", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00004() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00004", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00005() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00005", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00006() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00006", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00007() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00007", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00008() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00008", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00009() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00009", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00010() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00010", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00011() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00011", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00012() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00012", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00013() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00013", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00014() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00014", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00015() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00015", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00016() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00016", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00017() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00017", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00018() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00018", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00019() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00019", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00020() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00020", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00100() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00100", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00101() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00101", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00102() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00102", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00103() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00103", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00104() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00104", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00105() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00105", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00106() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00106", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00107() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00107", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00108() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00108", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00109() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00109", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00110() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00110", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00111() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00111", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00112() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00112", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00113() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00113", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00114() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00114", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00115() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00115", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00116() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00116", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00117() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00117", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00118() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00118", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00119() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00119", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00120() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00120", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00121() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00121", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00122() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00122", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00123() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00123", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00124() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00124", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00125() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00125", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00126() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00126", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00127() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00127", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00200() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00200", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00201() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00201", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00202() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00202", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00203() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00203", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00204() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00204", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00205() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00205", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00206() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00206", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00207() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00207", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00208() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00208", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00209() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00209", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00210() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00210", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00211() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00211", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00212() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00212", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00213() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00213", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00214() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00214", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00215() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00215", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00216() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00216", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00217() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00217", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00218() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00218", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00219() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00219", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00220() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00220", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00221() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00221", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00300() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00300", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00301() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00301", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00302() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00302", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00303() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00303", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00304() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00304", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00305() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00305", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00306() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00306", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00307() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00307", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00308() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00308", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00309() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00309", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00310() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00310", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00311() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00311", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00312() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00312", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00313() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00313", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00314() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00314", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00315() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00315", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00316() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00316", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00317() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00317", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00400() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00400", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00401() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00401", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00402() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00402", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00403() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00403", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00404() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00404", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00405() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00405", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00406() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00406", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00407() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00407", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00408() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00408", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00409() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00409", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00410() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00410", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00411() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00411", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00412() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00412", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00413() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00413", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00414() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00414", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00415() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00415", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00416() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00416", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00417() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00417", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00418() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00418", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00419() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00419", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00420() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00420", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00421() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00421", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00422() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00422", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00423() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00423", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00424() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00424", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00425() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00425", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00426() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00426", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property PrmUnitN00427() As String
            Get
                Return ResourceManager.GetString("PrmUnitN00427", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
