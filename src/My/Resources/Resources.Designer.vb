Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("NC_Report.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property s00008() As String
            Get
                Return ResourceManager.GetString("s00008", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00009() As String
            Get
                Return ResourceManager.GetString("s00009", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00010() As String
            Get
                Return ResourceManager.GetString("s00010", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00011() As String
            Get
                Return ResourceManager.GetString("s00011", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00012() As String
            Get
                Return ResourceManager.GetString("s00012", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00013() As String
            Get
                Return ResourceManager.GetString("s00013", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00015() As String
            Get
                Return ResourceManager.GetString("s00015", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00016() As String
            Get
                Return ResourceManager.GetString("s00016", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00017() As String
            Get
                Return ResourceManager.GetString("s00017", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00020() As String
            Get
                Return ResourceManager.GetString("s00020", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00022() As String
            Get
                Return ResourceManager.GetString("s00022", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00023() As String
            Get
                Return ResourceManager.GetString("s00023", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00024() As String
            Get
                Return ResourceManager.GetString("s00024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00025() As String
            Get
                Return ResourceManager.GetString("s00025", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00026() As String
            Get
                Return ResourceManager.GetString("s00026", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00027() As String
            Get
                Return ResourceManager.GetString("s00027", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00028() As String
            Get
                Return ResourceManager.GetString("s00028", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00030() As String
            Get
                Return ResourceManager.GetString("s00030", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00035() As String
            Get
                Return ResourceManager.GetString("s00035", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00040() As String
            Get
                Return ResourceManager.GetString("s00040", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00043() As String
            Get
                Return ResourceManager.GetString("s00043", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00044() As String
            Get
                Return ResourceManager.GetString("s00044", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00050() As String
            Get
                Return ResourceManager.GetString("s00050", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00054() As String
            Get
                Return ResourceManager.GetString("s00054", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00055() As String
            Get
                Return ResourceManager.GetString("s00055", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00056() As String
            Get
                Return ResourceManager.GetString("s00056", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00057() As String
            Get
                Return ResourceManager.GetString("s00057", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00060() As String
            Get
                Return ResourceManager.GetString("s00060", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00063() As String
            Get
                Return ResourceManager.GetString("s00063", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00068() As String
            Get
                Return ResourceManager.GetString("s00068", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00072() As String
            Get
                Return ResourceManager.GetString("s00072", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00079() As String
            Get
                Return ResourceManager.GetString("s00079", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00080() As String
            Get
                Return ResourceManager.GetString("s00080", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00086() As String
            Get
                Return ResourceManager.GetString("s00086", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00102() As String
            Get
                Return ResourceManager.GetString("s00102", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00103() As String
            Get
                Return ResourceManager.GetString("s00103", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00109() As String
            Get
                Return ResourceManager.GetString("s00109", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00125() As String
            Get
                Return ResourceManager.GetString("s00125", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00126() As String
            Get
                Return ResourceManager.GetString("s00126", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00127() As String
            Get
                Return ResourceManager.GetString("s00127", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00156() As String
            Get
                Return ResourceManager.GetString("s00156", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00191() As String
            Get
                Return ResourceManager.GetString("s00191", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00200() As String
            Get
                Return ResourceManager.GetString("s00200", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00218() As String
            Get
                Return ResourceManager.GetString("s00218", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00219() As String
            Get
                Return ResourceManager.GetString("s00219", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00224() As String
            Get
                Return ResourceManager.GetString("s00224", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00225() As String
            Get
                Return ResourceManager.GetString("s00225", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00230() As String
            Get
                Return ResourceManager.GetString("s00230", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00232() As String
            Get
                Return ResourceManager.GetString("s00232", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00234() As String
            Get
                Return ResourceManager.GetString("s00234", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00238() As String
            Get
                Return ResourceManager.GetString("s00238", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00240() As String
            Get
                Return ResourceManager.GetString("s00240", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00241() As String
            Get
                Return ResourceManager.GetString("s00241", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00254() As String
            Get
                Return ResourceManager.GetString("s00254", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00256() As String
            Get
                Return ResourceManager.GetString("s00256", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00257() As String
            Get
                Return ResourceManager.GetString("s00257", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00258() As String
            Get
                Return ResourceManager.GetString("s00258", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00259() As String
            Get
                Return ResourceManager.GetString("s00259", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00260() As String
            Get
                Return ResourceManager.GetString("s00260", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00261() As String
            Get
                Return ResourceManager.GetString("s00261", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00262() As String
            Get
                Return ResourceManager.GetString("s00262", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00264() As String
            Get
                Return ResourceManager.GetString("s00264", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00265() As String
            Get
                Return ResourceManager.GetString("s00265", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00266() As String
            Get
                Return ResourceManager.GetString("s00266", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00267() As String
            Get
                Return ResourceManager.GetString("s00267", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00268() As String
            Get
                Return ResourceManager.GetString("s00268", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00269() As String
            Get
                Return ResourceManager.GetString("s00269", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00272() As String
            Get
                Return ResourceManager.GetString("s00272", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00273() As String
            Get
                Return ResourceManager.GetString("s00273", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00274() As String
            Get
                Return ResourceManager.GetString("s00274", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00275() As String
            Get
                Return ResourceManager.GetString("s00275", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00280() As String
            Get
                Return ResourceManager.GetString("s00280", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00293() As String
            Get
                Return ResourceManager.GetString("s00293", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00294() As String
            Get
                Return ResourceManager.GetString("s00294", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00295() As String
            Get
                Return ResourceManager.GetString("s00295", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00296() As String
            Get
                Return ResourceManager.GetString("s00296", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00297() As String
            Get
                Return ResourceManager.GetString("s00297", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00298() As String
            Get
                Return ResourceManager.GetString("s00298", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00314() As String
            Get
                Return ResourceManager.GetString("s00314", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00316() As String
            Get
                Return ResourceManager.GetString("s00316", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00318() As String
            Get
                Return ResourceManager.GetString("s00318", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00319() As String
            Get
                Return ResourceManager.GetString("s00319", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00327() As String
            Get
                Return ResourceManager.GetString("s00327", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00329() As String
            Get
                Return ResourceManager.GetString("s00329", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00332() As String
            Get
                Return ResourceManager.GetString("s00332", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00333() As String
            Get
                Return ResourceManager.GetString("s00333", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00334() As String
            Get
                Return ResourceManager.GetString("s00334", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00336() As String
            Get
                Return ResourceManager.GetString("s00336", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00340() As String
            Get
                Return ResourceManager.GetString("s00340", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00342() As String
            Get
                Return ResourceManager.GetString("s00342", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00344() As String
            Get
                Return ResourceManager.GetString("s00344", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00345() As String
            Get
                Return ResourceManager.GetString("s00345", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00346() As String
            Get
                Return ResourceManager.GetString("s00346", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00347() As String
            Get
                Return ResourceManager.GetString("s00347", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00348() As String
            Get
                Return ResourceManager.GetString("s00348", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00351() As String
            Get
                Return ResourceManager.GetString("s00351", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00363() As String
            Get
                Return ResourceManager.GetString("s00363", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00364() As String
            Get
                Return ResourceManager.GetString("s00364", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00366() As String
            Get
                Return ResourceManager.GetString("s00366", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00367() As String
            Get
                Return ResourceManager.GetString("s00367", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00368() As String
            Get
                Return ResourceManager.GetString("s00368", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00373() As String
            Get
                Return ResourceManager.GetString("s00373", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00374() As String
            Get
                Return ResourceManager.GetString("s00374", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00375() As String
            Get
                Return ResourceManager.GetString("s00375", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00378() As String
            Get
                Return ResourceManager.GetString("s00378", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00380() As String
            Get
                Return ResourceManager.GetString("s00380", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00411() As String
            Get
                Return ResourceManager.GetString("s00411", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00426() As String
            Get
                Return ResourceManager.GetString("s00426", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00427() As String
            Get
                Return ResourceManager.GetString("s00427", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00428() As String
            Get
                Return ResourceManager.GetString("s00428", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00429() As String
            Get
                Return ResourceManager.GetString("s00429", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00430() As String
            Get
                Return ResourceManager.GetString("s00430", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00431() As String
            Get
                Return ResourceManager.GetString("s00431", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00432() As String
            Get
                Return ResourceManager.GetString("s00432", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00433() As String
            Get
                Return ResourceManager.GetString("s00433", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00434() As String
            Get
                Return ResourceManager.GetString("s00434", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00435() As String
            Get
                Return ResourceManager.GetString("s00435", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00444() As String
            Get
                Return ResourceManager.GetString("s00444", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00449() As String
            Get
                Return ResourceManager.GetString("s00449", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00451() As String
            Get
                Return ResourceManager.GetString("s00451", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00459() As String
            Get
                Return ResourceManager.GetString("s00459", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00460() As String
            Get
                Return ResourceManager.GetString("s00460", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00461() As String
            Get
                Return ResourceManager.GetString("s00461", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00465() As String
            Get
                Return ResourceManager.GetString("s00465", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00467() As String
            Get
                Return ResourceManager.GetString("s00467", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00470() As String
            Get
                Return ResourceManager.GetString("s00470", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00471() As String
            Get
                Return ResourceManager.GetString("s00471", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00500() As String
            Get
                Return ResourceManager.GetString("s00500", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00501() As String
            Get
                Return ResourceManager.GetString("s00501", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00502() As String
            Get
                Return ResourceManager.GetString("s00502", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00503() As String
            Get
                Return ResourceManager.GetString("s00503", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00505() As String
            Get
                Return ResourceManager.GetString("s00505", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00602() As String
            Get
                Return ResourceManager.GetString("s00602", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00603() As String
            Get
                Return ResourceManager.GetString("s00603", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00604() As String
            Get
                Return ResourceManager.GetString("s00604", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00605() As String
            Get
                Return ResourceManager.GetString("s00605", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00608() As String
            Get
                Return ResourceManager.GetString("s00608", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00609() As String
            Get
                Return ResourceManager.GetString("s00609", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00610() As String
            Get
                Return ResourceManager.GetString("s00610", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00613() As String
            Get
                Return ResourceManager.GetString("s00613", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00614() As String
            Get
                Return ResourceManager.GetString("s00614", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00617() As String
            Get
                Return ResourceManager.GetString("s00617", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00618() As String
            Get
                Return ResourceManager.GetString("s00618", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00619() As String
            Get
                Return ResourceManager.GetString("s00619", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s00620() As String
            Get
                Return ResourceManager.GetString("s00620", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03001() As String
            Get
                Return ResourceManager.GetString("s03001", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03021() As String
            Get
                Return ResourceManager.GetString("s03021", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03023() As String
            Get
                Return ResourceManager.GetString("s03023", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03024() As String
            Get
                Return ResourceManager.GetString("s03024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03025() As String
            Get
                Return ResourceManager.GetString("s03025", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03026() As String
            Get
                Return ResourceManager.GetString("s03026", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03031() As String
            Get
                Return ResourceManager.GetString("s03031", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03038() As String
            Get
                Return ResourceManager.GetString("s03038", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03039() As String
            Get
                Return ResourceManager.GetString("s03039", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03040() As String
            Get
                Return ResourceManager.GetString("s03040", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03041() As String
            Get
                Return ResourceManager.GetString("s03041", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03042() As String
            Get
                Return ResourceManager.GetString("s03042", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03052() As String
            Get
                Return ResourceManager.GetString("s03052", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03057() As String
            Get
                Return ResourceManager.GetString("s03057", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03058() As String
            Get
                Return ResourceManager.GetString("s03058", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03059() As String
            Get
                Return ResourceManager.GetString("s03059", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03201() As String
            Get
                Return ResourceManager.GetString("s03201", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03202() As String
            Get
                Return ResourceManager.GetString("s03202", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03203() As String
            Get
                Return ResourceManager.GetString("s03203", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03204() As String
            Get
                Return ResourceManager.GetString("s03204", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03205() As String
            Get
                Return ResourceManager.GetString("s03205", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03206() As String
            Get
                Return ResourceManager.GetString("s03206", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03207() As String
            Get
                Return ResourceManager.GetString("s03207", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03208() As String
            Get
                Return ResourceManager.GetString("s03208", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03209() As String
            Get
                Return ResourceManager.GetString("s03209", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03211() As String
            Get
                Return ResourceManager.GetString("s03211", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03217() As String
            Get
                Return ResourceManager.GetString("s03217", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03221() As String
            Get
                Return ResourceManager.GetString("s03221", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03222() As String
            Get
                Return ResourceManager.GetString("s03222", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03224() As String
            Get
                Return ResourceManager.GetString("s03224", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03303() As String
            Get
                Return ResourceManager.GetString("s03303", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03304() As String
            Get
                Return ResourceManager.GetString("s03304", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03306() As String
            Get
                Return ResourceManager.GetString("s03306", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03318() As String
            Get
                Return ResourceManager.GetString("s03318", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03320() As String
            Get
                Return ResourceManager.GetString("s03320", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03321() As String
            Get
                Return ResourceManager.GetString("s03321", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03322() As String
            Get
                Return ResourceManager.GetString("s03322", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03403() As String
            Get
                Return ResourceManager.GetString("s03403", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03405() As String
            Get
                Return ResourceManager.GetString("s03405", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03406() As String
            Get
                Return ResourceManager.GetString("s03406", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03407() As String
            Get
                Return ResourceManager.GetString("s03407", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03408() As String
            Get
                Return ResourceManager.GetString("s03408", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03409() As String
            Get
                Return ResourceManager.GetString("s03409", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03410() As String
            Get
                Return ResourceManager.GetString("s03410", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03411() As String
            Get
                Return ResourceManager.GetString("s03411", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s03412() As String
            Get
                Return ResourceManager.GetString("s03412", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20012() As String
            Get
                Return ResourceManager.GetString("s20012", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20013() As String
            Get
                Return ResourceManager.GetString("s20013", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20015() As String
            Get
                Return ResourceManager.GetString("s20015", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20016() As String
            Get
                Return ResourceManager.GetString("s20016", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20017() As String
            Get
                Return ResourceManager.GetString("s20017", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20018() As String
            Get
                Return ResourceManager.GetString("s20018", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20019() As String
            Get
                Return ResourceManager.GetString("s20019", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20020() As String
            Get
                Return ResourceManager.GetString("s20020", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20021() As String
            Get
                Return ResourceManager.GetString("s20021", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20022() As String
            Get
                Return ResourceManager.GetString("s20022", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20023() As String
            Get
                Return ResourceManager.GetString("s20023", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20024() As String
            Get
                Return ResourceManager.GetString("s20024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20025() As String
            Get
                Return ResourceManager.GetString("s20025", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20026() As String
            Get
                Return ResourceManager.GetString("s20026", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20027() As String
            Get
                Return ResourceManager.GetString("s20027", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20028() As String
            Get
                Return ResourceManager.GetString("s20028", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20029() As String
            Get
                Return ResourceManager.GetString("s20029", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20030() As String
            Get
                Return ResourceManager.GetString("s20030", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20031() As String
            Get
                Return ResourceManager.GetString("s20031", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20032() As String
            Get
                Return ResourceManager.GetString("s20032", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20033() As String
            Get
                Return ResourceManager.GetString("s20033", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20034() As String
            Get
                Return ResourceManager.GetString("s20034", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20035() As String
            Get
                Return ResourceManager.GetString("s20035", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20069() As String
            Get
                Return ResourceManager.GetString("s20069", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20073() As String
            Get
                Return ResourceManager.GetString("s20073", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20076() As String
            Get
                Return ResourceManager.GetString("s20076", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20086() As String
            Get
                Return ResourceManager.GetString("s20086", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20102() As String
            Get
                Return ResourceManager.GetString("s20102", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20103() As String
            Get
                Return ResourceManager.GetString("s20103", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20104() As String
            Get
                Return ResourceManager.GetString("s20104", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20105() As String
            Get
                Return ResourceManager.GetString("s20105", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20106() As String
            Get
                Return ResourceManager.GetString("s20106", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20107() As String
            Get
                Return ResourceManager.GetString("s20107", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20109() As String
            Get
                Return ResourceManager.GetString("s20109", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20114() As String
            Get
                Return ResourceManager.GetString("s20114", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20115() As String
            Get
                Return ResourceManager.GetString("s20115", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20116() As String
            Get
                Return ResourceManager.GetString("s20116", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20117() As String
            Get
                Return ResourceManager.GetString("s20117", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20118() As String
            Get
                Return ResourceManager.GetString("s20118", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20120() As String
            Get
                Return ResourceManager.GetString("s20120", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20121() As String
            Get
                Return ResourceManager.GetString("s20121", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20122() As String
            Get
                Return ResourceManager.GetString("s20122", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20123() As String
            Get
                Return ResourceManager.GetString("s20123", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20124() As String
            Get
                Return ResourceManager.GetString("s20124", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20126() As String
            Get
                Return ResourceManager.GetString("s20126", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20129() As String
            Get
                Return ResourceManager.GetString("s20129", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20130() As String
            Get
                Return ResourceManager.GetString("s20130", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20131() As String
            Get
                Return ResourceManager.GetString("s20131", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20132() As String
            Get
                Return ResourceManager.GetString("s20132", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20133() As String
            Get
                Return ResourceManager.GetString("s20133", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20136() As String
            Get
                Return ResourceManager.GetString("s20136", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20140() As String
            Get
                Return ResourceManager.GetString("s20140", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20141() As String
            Get
                Return ResourceManager.GetString("s20141", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20142() As String
            Get
                Return ResourceManager.GetString("s20142", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20143() As String
            Get
                Return ResourceManager.GetString("s20143", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20145() As String
            Get
                Return ResourceManager.GetString("s20145", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20146() As String
            Get
                Return ResourceManager.GetString("s20146", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20147() As String
            Get
                Return ResourceManager.GetString("s20147", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20149() As String
            Get
                Return ResourceManager.GetString("s20149", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20156() As String
            Get
                Return ResourceManager.GetString("s20156", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20170() As String
            Get
                Return ResourceManager.GetString("s20170", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20171() As String
            Get
                Return ResourceManager.GetString("s20171", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20174() As String
            Get
                Return ResourceManager.GetString("s20174", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20175() As String
            Get
                Return ResourceManager.GetString("s20175", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20176() As String
            Get
                Return ResourceManager.GetString("s20176", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20178() As String
            Get
                Return ResourceManager.GetString("s20178", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20179() As String
            Get
                Return ResourceManager.GetString("s20179", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20186() As String
            Get
                Return ResourceManager.GetString("s20186", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20187() As String
            Get
                Return ResourceManager.GetString("s20187", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20189() As String
            Get
                Return ResourceManager.GetString("s20189", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20190() As String
            Get
                Return ResourceManager.GetString("s20190", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20191() As String
            Get
                Return ResourceManager.GetString("s20191", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20192() As String
            Get
                Return ResourceManager.GetString("s20192", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20193() As String
            Get
                Return ResourceManager.GetString("s20193", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20194() As String
            Get
                Return ResourceManager.GetString("s20194", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20195() As String
            Get
                Return ResourceManager.GetString("s20195", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20196() As String
            Get
                Return ResourceManager.GetString("s20196", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20197() As String
            Get
                Return ResourceManager.GetString("s20197", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20198() As String
            Get
                Return ResourceManager.GetString("s20198", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20199() As String
            Get
                Return ResourceManager.GetString("s20199", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20201() As String
            Get
                Return ResourceManager.GetString("s20201", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20202() As String
            Get
                Return ResourceManager.GetString("s20202", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20203() As String
            Get
                Return ResourceManager.GetString("s20203", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20204() As String
            Get
                Return ResourceManager.GetString("s20204", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20205() As String
            Get
                Return ResourceManager.GetString("s20205", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20207() As String
            Get
                Return ResourceManager.GetString("s20207", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20219() As String
            Get
                Return ResourceManager.GetString("s20219", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20220() As String
            Get
                Return ResourceManager.GetString("s20220", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20230() As String
            Get
                Return ResourceManager.GetString("s20230", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20231() As String
            Get
                Return ResourceManager.GetString("s20231", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20260() As String
            Get
                Return ResourceManager.GetString("s20260", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20261() As String
            Get
                Return ResourceManager.GetString("s20261", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20262() As String
            Get
                Return ResourceManager.GetString("s20262", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20267() As String
            Get
                Return ResourceManager.GetString("s20267", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20268() As String
            Get
                Return ResourceManager.GetString("s20268", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20269() As String
            Get
                Return ResourceManager.GetString("s20269", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20270() As String
            Get
                Return ResourceManager.GetString("s20270", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20271() As String
            Get
                Return ResourceManager.GetString("s20271", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20273() As String
            Get
                Return ResourceManager.GetString("s20273", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20274() As String
            Get
                Return ResourceManager.GetString("s20274", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20275() As String
            Get
                Return ResourceManager.GetString("s20275", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20276() As String
            Get
                Return ResourceManager.GetString("s20276", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20277() As String
            Get
                Return ResourceManager.GetString("s20277", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20278() As String
            Get
                Return ResourceManager.GetString("s20278", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20279() As String
            Get
                Return ResourceManager.GetString("s20279", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20280() As String
            Get
                Return ResourceManager.GetString("s20280", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20281() As String
            Get
                Return ResourceManager.GetString("s20281", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20283() As String
            Get
                Return ResourceManager.GetString("s20283", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20284() As String
            Get
                Return ResourceManager.GetString("s20284", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20292() As String
            Get
                Return ResourceManager.GetString("s20292", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20295() As String
            Get
                Return ResourceManager.GetString("s20295", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20304() As String
            Get
                Return ResourceManager.GetString("s20304", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20312() As String
            Get
                Return ResourceManager.GetString("s20312", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20313() As String
            Get
                Return ResourceManager.GetString("s20313", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20315() As String
            Get
                Return ResourceManager.GetString("s20315", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20316() As String
            Get
                Return ResourceManager.GetString("s20316", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20317() As String
            Get
                Return ResourceManager.GetString("s20317", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20320() As String
            Get
                Return ResourceManager.GetString("s20320", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20340() As String
            Get
                Return ResourceManager.GetString("s20340", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20341() As String
            Get
                Return ResourceManager.GetString("s20341", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20345() As String
            Get
                Return ResourceManager.GetString("s20345", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20346() As String
            Get
                Return ResourceManager.GetString("s20346", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20347() As String
            Get
                Return ResourceManager.GetString("s20347", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20348() As String
            Get
                Return ResourceManager.GetString("s20348", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20349() As String
            Get
                Return ResourceManager.GetString("s20349", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20350() As String
            Get
                Return ResourceManager.GetString("s20350", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20351() As String
            Get
                Return ResourceManager.GetString("s20351", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20352() As String
            Get
                Return ResourceManager.GetString("s20352", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20354() As String
            Get
                Return ResourceManager.GetString("s20354", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20359() As String
            Get
                Return ResourceManager.GetString("s20359", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20360() As String
            Get
                Return ResourceManager.GetString("s20360", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20363() As String
            Get
                Return ResourceManager.GetString("s20363", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20364() As String
            Get
                Return ResourceManager.GetString("s20364", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20365() As String
            Get
                Return ResourceManager.GetString("s20365", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20366() As String
            Get
                Return ResourceManager.GetString("s20366", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20367() As String
            Get
                Return ResourceManager.GetString("s20367", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20368() As String
            Get
                Return ResourceManager.GetString("s20368", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20369() As String
            Get
                Return ResourceManager.GetString("s20369", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20370() As String
            Get
                Return ResourceManager.GetString("s20370", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20373() As String
            Get
                Return ResourceManager.GetString("s20373", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20376() As String
            Get
                Return ResourceManager.GetString("s20376", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20377() As String
            Get
                Return ResourceManager.GetString("s20377", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20378() As String
            Get
                Return ResourceManager.GetString("s20378", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20381() As String
            Get
                Return ResourceManager.GetString("s20381", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20382() As String
            Get
                Return ResourceManager.GetString("s20382", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20383() As String
            Get
                Return ResourceManager.GetString("s20383", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20385() As String
            Get
                Return ResourceManager.GetString("s20385", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20391() As String
            Get
                Return ResourceManager.GetString("s20391", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20394() As String
            Get
                Return ResourceManager.GetString("s20394", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20396() As String
            Get
                Return ResourceManager.GetString("s20396", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20397() As String
            Get
                Return ResourceManager.GetString("s20397", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20400() As String
            Get
                Return ResourceManager.GetString("s20400", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20401() As String
            Get
                Return ResourceManager.GetString("s20401", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20402() As String
            Get
                Return ResourceManager.GetString("s20402", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20406() As String
            Get
                Return ResourceManager.GetString("s20406", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20407() As String
            Get
                Return ResourceManager.GetString("s20407", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20408() As String
            Get
                Return ResourceManager.GetString("s20408", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20412() As String
            Get
                Return ResourceManager.GetString("s20412", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20414() As String
            Get
                Return ResourceManager.GetString("s20414", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20416() As String
            Get
                Return ResourceManager.GetString("s20416", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20424() As String
            Get
                Return ResourceManager.GetString("s20424", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20427() As String
            Get
                Return ResourceManager.GetString("s20427", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20428() As String
            Get
                Return ResourceManager.GetString("s20428", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20429() As String
            Get
                Return ResourceManager.GetString("s20429", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20430() As String
            Get
                Return ResourceManager.GetString("s20430", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20443() As String
            Get
                Return ResourceManager.GetString("s20443", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20454() As String
            Get
                Return ResourceManager.GetString("s20454", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20455() As String
            Get
                Return ResourceManager.GetString("s20455", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20460() As String
            Get
                Return ResourceManager.GetString("s20460", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20461() As String
            Get
                Return ResourceManager.GetString("s20461", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20462() As String
            Get
                Return ResourceManager.GetString("s20462", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20463() As String
            Get
                Return ResourceManager.GetString("s20463", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20464() As String
            Get
                Return ResourceManager.GetString("s20464", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20465() As String
            Get
                Return ResourceManager.GetString("s20465", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20466() As String
            Get
                Return ResourceManager.GetString("s20466", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20503() As String
            Get
                Return ResourceManager.GetString("s20503", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20505() As String
            Get
                Return ResourceManager.GetString("s20505", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20507() As String
            Get
                Return ResourceManager.GetString("s20507", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20509() As String
            Get
                Return ResourceManager.GetString("s20509", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20510() As String
            Get
                Return ResourceManager.GetString("s20510", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20511() As String
            Get
                Return ResourceManager.GetString("s20511", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20512() As String
            Get
                Return ResourceManager.GetString("s20512", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20514() As String
            Get
                Return ResourceManager.GetString("s20514", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20515() As String
            Get
                Return ResourceManager.GetString("s20515", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20516() As String
            Get
                Return ResourceManager.GetString("s20516", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20522() As String
            Get
                Return ResourceManager.GetString("s20522", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20523() As String
            Get
                Return ResourceManager.GetString("s20523", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20530() As String
            Get
                Return ResourceManager.GetString("s20530", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20531() As String
            Get
                Return ResourceManager.GetString("s20531", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20532() As String
            Get
                Return ResourceManager.GetString("s20532", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20533() As String
            Get
                Return ResourceManager.GetString("s20533", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20534() As String
            Get
                Return ResourceManager.GetString("s20534", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20535() As String
            Get
                Return ResourceManager.GetString("s20535", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20536() As String
            Get
                Return ResourceManager.GetString("s20536", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20537() As String
            Get
                Return ResourceManager.GetString("s20537", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20538() As String
            Get
                Return ResourceManager.GetString("s20538", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20539() As String
            Get
                Return ResourceManager.GetString("s20539", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20540() As String
            Get
                Return ResourceManager.GetString("s20540", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20541() As String
            Get
                Return ResourceManager.GetString("s20541", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20550() As String
            Get
                Return ResourceManager.GetString("s20550", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20551() As String
            Get
                Return ResourceManager.GetString("s20551", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20552() As String
            Get
                Return ResourceManager.GetString("s20552", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20553() As String
            Get
                Return ResourceManager.GetString("s20553", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20554() As String
            Get
                Return ResourceManager.GetString("s20554", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20568() As String
            Get
                Return ResourceManager.GetString("s20568", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20569() As String
            Get
                Return ResourceManager.GetString("s20569", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20571() As String
            Get
                Return ResourceManager.GetString("s20571", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20572() As String
            Get
                Return ResourceManager.GetString("s20572", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20573() As String
            Get
                Return ResourceManager.GetString("s20573", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20574() As String
            Get
                Return ResourceManager.GetString("s20574", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20579() As String
            Get
                Return ResourceManager.GetString("s20579", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20586() As String
            Get
                Return ResourceManager.GetString("s20586", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20642() As String
            Get
                Return ResourceManager.GetString("s20642", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20643() As String
            Get
                Return ResourceManager.GetString("s20643", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20644() As String
            Get
                Return ResourceManager.GetString("s20644", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20645() As String
            Get
                Return ResourceManager.GetString("s20645", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20647() As String
            Get
                Return ResourceManager.GetString("s20647", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20648() As String
            Get
                Return ResourceManager.GetString("s20648", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20650() As String
            Get
                Return ResourceManager.GetString("s20650", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20655() As String
            Get
                Return ResourceManager.GetString("s20655", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20660() As String
            Get
                Return ResourceManager.GetString("s20660", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20661() As String
            Get
                Return ResourceManager.GetString("s20661", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20662() As String
            Get
                Return ResourceManager.GetString("s20662", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20736() As String
            Get
                Return ResourceManager.GetString("s20736", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20737() As String
            Get
                Return ResourceManager.GetString("s20737", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20743() As String
            Get
                Return ResourceManager.GetString("s20743", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20744() As String
            Get
                Return ResourceManager.GetString("s20744", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20745() As String
            Get
                Return ResourceManager.GetString("s20745", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20766() As String
            Get
                Return ResourceManager.GetString("s20766", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20787() As String
            Get
                Return ResourceManager.GetString("s20787", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20788() As String
            Get
                Return ResourceManager.GetString("s20788", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20789() As String
            Get
                Return ResourceManager.GetString("s20789", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20790() As String
            Get
                Return ResourceManager.GetString("s20790", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20791() As String
            Get
                Return ResourceManager.GetString("s20791", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20792() As String
            Get
                Return ResourceManager.GetString("s20792", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20794() As String
            Get
                Return ResourceManager.GetString("s20794", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20795() As String
            Get
                Return ResourceManager.GetString("s20795", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20796() As String
            Get
                Return ResourceManager.GetString("s20796", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20798() As String
            Get
                Return ResourceManager.GetString("s20798", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20799() As String
            Get
                Return ResourceManager.GetString("s20799", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20800() As String
            Get
                Return ResourceManager.GetString("s20800", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20802() As String
            Get
                Return ResourceManager.GetString("s20802", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20804() As String
            Get
                Return ResourceManager.GetString("s20804", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20831() As String
            Get
                Return ResourceManager.GetString("s20831", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20833() As String
            Get
                Return ResourceManager.GetString("s20833", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20835() As String
            Get
                Return ResourceManager.GetString("s20835", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20840() As String
            Get
                Return ResourceManager.GetString("s20840", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20851() As String
            Get
                Return ResourceManager.GetString("s20851", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20854() As String
            Get
                Return ResourceManager.GetString("s20854", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20886() As String
            Get
                Return ResourceManager.GetString("s20886", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20893() As String
            Get
                Return ResourceManager.GetString("s20893", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20894() As String
            Get
                Return ResourceManager.GetString("s20894", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20940() As String
            Get
                Return ResourceManager.GetString("s20940", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s20945() As String
            Get
                Return ResourceManager.GetString("s20945", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30000() As String
            Get
                Return ResourceManager.GetString("s30000", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30001() As String
            Get
                Return ResourceManager.GetString("s30001", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30002() As String
            Get
                Return ResourceManager.GetString("s30002", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30003() As String
            Get
                Return ResourceManager.GetString("s30003", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30004() As String
            Get
                Return ResourceManager.GetString("s30004", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30005() As String
            Get
                Return ResourceManager.GetString("s30005", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30006() As String
            Get
                Return ResourceManager.GetString("s30006", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30007() As String
            Get
                Return ResourceManager.GetString("s30007", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30008() As String
            Get
                Return ResourceManager.GetString("s30008", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30009() As String
            Get
                Return ResourceManager.GetString("s30009", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30010() As String
            Get
                Return ResourceManager.GetString("s30010", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30011() As String
            Get
                Return ResourceManager.GetString("s30011", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30012() As String
            Get
                Return ResourceManager.GetString("s30012", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30013() As String
            Get
                Return ResourceManager.GetString("s30013", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30014() As String
            Get
                Return ResourceManager.GetString("s30014", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30015() As String
            Get
                Return ResourceManager.GetString("s30015", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30016() As String
            Get
                Return ResourceManager.GetString("s30016", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30017() As String
            Get
                Return ResourceManager.GetString("s30017", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30018() As String
            Get
                Return ResourceManager.GetString("s30018", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30019() As String
            Get
                Return ResourceManager.GetString("s30019", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30020() As String
            Get
                Return ResourceManager.GetString("s30020", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30021() As String
            Get
                Return ResourceManager.GetString("s30021", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30022() As String
            Get
                Return ResourceManager.GetString("s30022", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30023() As String
            Get
                Return ResourceManager.GetString("s30023", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30024() As String
            Get
                Return ResourceManager.GetString("s30024", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30026() As String
            Get
                Return ResourceManager.GetString("s30026", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30027() As String
            Get
                Return ResourceManager.GetString("s30027", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30028() As String
            Get
                Return ResourceManager.GetString("s30028", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30029() As String
            Get
                Return ResourceManager.GetString("s30029", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30030() As String
            Get
                Return ResourceManager.GetString("s30030", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30031() As String
            Get
                Return ResourceManager.GetString("s30031", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30032() As String
            Get
                Return ResourceManager.GetString("s30032", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30033() As String
            Get
                Return ResourceManager.GetString("s30033", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30034() As String
            Get
                Return ResourceManager.GetString("s30034", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30035() As String
            Get
                Return ResourceManager.GetString("s30035", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30036() As String
            Get
                Return ResourceManager.GetString("s30036", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30037() As String
            Get
                Return ResourceManager.GetString("s30037", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30038() As String
            Get
                Return ResourceManager.GetString("s30038", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30039() As String
            Get
                Return ResourceManager.GetString("s30039", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30040() As String
            Get
                Return ResourceManager.GetString("s30040", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30041() As String
            Get
                Return ResourceManager.GetString("s30041", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30042() As String
            Get
                Return ResourceManager.GetString("s30042", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30043() As String
            Get
                Return ResourceManager.GetString("s30043", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30044() As String
            Get
                Return ResourceManager.GetString("s30044", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30045() As String
            Get
                Return ResourceManager.GetString("s30045", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30046() As String
            Get
                Return ResourceManager.GetString("s30046", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30047() As String
            Get
                Return ResourceManager.GetString("s30047", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30048() As String
            Get
                Return ResourceManager.GetString("s30048", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30049() As String
            Get
                Return ResourceManager.GetString("s30049", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30050() As String
            Get
                Return ResourceManager.GetString("s30050", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30051() As String
            Get
                Return ResourceManager.GetString("s30051", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30052() As String
            Get
                Return ResourceManager.GetString("s30052", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30053() As String
            Get
                Return ResourceManager.GetString("s30053", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30054() As String
            Get
                Return ResourceManager.GetString("s30054", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30055() As String
            Get
                Return ResourceManager.GetString("s30055", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30056() As String
            Get
                Return ResourceManager.GetString("s30056", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30057() As String
            Get
                Return ResourceManager.GetString("s30057", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30058() As String
            Get
                Return ResourceManager.GetString("s30058", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30059() As String
            Get
                Return ResourceManager.GetString("s30059", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30060() As String
            Get
                Return ResourceManager.GetString("s30060", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30067() As String
            Get
                Return ResourceManager.GetString("s30067", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30068() As String
            Get
                Return ResourceManager.GetString("s30068", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30069() As String
            Get
                Return ResourceManager.GetString("s30069", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s30070() As String
            Get
                Return ResourceManager.GetString("s30070", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s99998() As String
            Get
                Return ResourceManager.GetString("s99998", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property s99999() As String
            Get
                Return ResourceManager.GetString("s99999", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
