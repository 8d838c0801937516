<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "18.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ImageResources", GetType(ImageResources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property

    Friend ReadOnly Property ImageResource1() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource1", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource2() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource2", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource3() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource3", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource4() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource4", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource5() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource5", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ResourceStream() As Global.System.IO.UnmanagedMemoryStream
        Get
            Return ResourceManager.GetStream("ResourceStream", resourceCulture)
        End Get
    End Property

    Friend ReadOnly Property ImageResource7() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource7", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource8() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource8", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource9() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource9", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource10() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource10", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource11() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource11", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource12() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource12", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource13() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource13", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource14() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource14", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource15() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource15", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource16() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource16", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource17() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource17", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource18() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource18", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource19() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource19", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource20() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource20", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource21() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource21", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource22() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource22", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource23() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource23", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource24() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource24", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource25() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource25", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource26() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource26", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource27() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource27", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource28() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource28", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource29() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource29", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource30() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource30", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource31() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource31", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource32() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource32", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource33() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource33", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource34() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource34", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource35() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource35", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource36() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource36", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource37() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource37", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource38() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource38", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource39() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource39", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource40() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource40", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource41() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource41", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource42() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource42", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource43() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource43", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource44() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource44", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource45() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource45", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource46() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource46", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource47() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource47", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource48() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource48", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource49() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource49", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource50() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource50", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource51() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource51", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource52() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource52", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource53() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource53", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource54() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource54", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource55() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource55", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource56() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource56", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource57() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource57", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource58() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource58", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource59() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource59", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource60() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource60", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource61() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource61", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource62() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource62", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource63() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource63", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource64() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource64", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource65() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource65", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource66() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource66", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource67() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource67", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource68() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource68", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource69() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource69", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource70() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource70", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource71() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource71", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource72() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource72", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource73() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource73", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource74() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource74", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource75() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource75", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource76() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource76", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource77() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource77", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource78() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource78", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource79() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource79", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource80() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource80", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource81() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource81", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource82() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource82", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource83() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource83", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource84() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource84", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource85() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource85", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource86() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource86", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource87() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource87", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource88() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource88", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource89() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource89", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource90() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource90", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource91() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource91", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource92() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource92", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource93() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource93", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource94() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource94", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource95() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource95", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource96() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource96", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource97() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource97", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource98() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource98", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource99() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource99", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource100() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource100", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource101() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource101", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource102() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource102", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource103() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource103", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource104() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource104", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource105() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource105", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource106() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource106", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ImageResource107() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("ImageResource107", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property
End Module
