Option Strict On
Option Explicit On

Namespace My.Resources

    'Every image resource names the one blank placeholder in Resources\; there is no real art.
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DORTARIA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property big() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("big", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis0() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis0", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis3", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis4", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis5", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis6", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis7", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis8", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property dis9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dis9", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred01", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred02() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred02", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred03() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred03", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred04() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred04", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred05() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred05", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred06() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred06", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred07() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred07", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred08() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred08", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred09() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred09", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred10", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred11", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred12", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred13() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred13", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred14() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred14", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred15() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred15", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred17() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred17", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred18() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred18", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred19() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred19", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred20() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred20", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred21() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred21", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property disred22() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disred22", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property he() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("he", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property ji() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ji", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k3", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k4", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k5", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k6", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k7", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k8", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k9", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k10", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k11", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k12", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k13() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k13", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k14() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k14", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k15() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k15", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k17() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k17", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k18() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k18", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k19() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k19", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k20() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k20", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k21() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k21", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k22() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k22", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k23() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k23", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k24", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k25() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k25", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k26() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k26", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k27() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k27", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k28() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k28", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k29() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k29", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k30() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k30", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k31() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k31", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k33() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k33", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k34() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k34", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k35() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k35", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k36() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k36", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k37() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k37", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k38() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k38", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k39() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k39", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k40() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k40", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k41() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k41", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k42() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k42", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k43() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k43", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k44() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k44", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k45() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k45", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k46() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k46", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k47() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k47", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k48() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k48", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k49() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k49", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k50() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k50", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k51() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k51", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k52() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k52", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k53() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k53", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k54() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k54", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k55() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k55", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k56() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k56", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k57() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k57", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k58() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k58", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k59() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k59", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k60() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k60", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k61() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k61", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k62() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k62", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k63() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k63", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k64() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k64", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k65() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k65", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k66() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k66", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k67() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k67", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k68() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k68", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k69() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k69", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k70() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k70", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k71() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k71", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k72() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k72", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k73() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k73", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k74() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k74", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k75() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k75", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k76() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k76", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k77() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k77", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k78() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k78", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k79() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k79", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k80() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k80", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k81() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k81", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k82() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k82", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k83() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k83", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k84() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k84", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k85() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k85", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k86() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k86", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k87() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k87", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k88() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k88", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k89() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k89", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property K90() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("K90", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k91() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k91", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k92() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k92", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k93() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k93", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k94() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k94", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k95() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k95", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k96() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k96", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k97() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k97", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k98() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k98", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k99() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k99", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k100() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k100", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property K101() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("K101", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property k225() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("k225", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property
        Friend ReadOnly Property k225_start() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("k225_start", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property rou() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rou", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property small() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("small", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property tl_about() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_about", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property tl_help() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_help", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property tl_his() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_his", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property tl_open() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_open", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property tl_web() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tl_web", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property toolbk() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toolbk", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property zi() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zi", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
