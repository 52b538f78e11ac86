'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(ResourceLoader.GetString(224895), GetType(ImageResources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend ReadOnly Property _290px_Pale_Blue_Dot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(224926), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _290px_Pale_Blue_Dot1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(224965), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _new() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225006), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property About() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(1469), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property About1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225013), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property addNote() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(188594), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property all() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225026), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Annotation2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225033), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Annotation21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225056), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Annotation22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225081), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Annotation23() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225106), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property AnnotationNew() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225131), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property AverageGraph() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(31235), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225158), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225179), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225202), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225225), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background41() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225248), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225273), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background6() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225296), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background7() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225319), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property background8() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225342), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property biostars() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225365), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property browseRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225382), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property bulb() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225409), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property close() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225418), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property close1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225429), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property close2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225442), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ColocHeatmap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225455), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Cooccurrence() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(16685), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Correlation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225480), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property CPUusage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225503), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DataSource() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225520), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Demo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(24650), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Demo2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225541), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Demo21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225552), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DescribeDset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(29865), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DescribeDset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225565), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DescribeRset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(30148), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DescribeRset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225592), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DNAsize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225619), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Docking_SMALL() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225634), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Docking_SMALL1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225661), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Docking2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225690), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Docking3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225707), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dot1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225724), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property dot2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225733), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Download2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225742), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Dset_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225761), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Dset_i() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225774), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property duplicate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225787), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property DuplicateRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225806), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_chromosome_tiny() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225839), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_chromosome_tiny2l() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225882), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_chromosome_tiny2l1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225929), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(225978), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226003), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226030), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226057), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226086), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226115), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed31() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226142), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226171), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226198), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed5b() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226225), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed5c() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226254), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed6() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226283), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_dimmed61() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226310), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226339), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226360), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_small_border() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226393), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_small_border2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226440), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_small1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226489), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_small2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226524), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_small21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226559), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_transparant_small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226596), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property EaSeq_logo_transparant_small1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226653), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property errorLog() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226712), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property errorLog1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226729), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Beta_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226748), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Beta_d1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226775), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Description() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226804), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Description_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226841), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Description1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226882), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Navigation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226921), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Navigation_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226956), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Navigation1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(226995), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Squeaks() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227032), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Squeaks_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227061), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Expand_Squeaks1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227094), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ExportAll() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227125), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ExportGeneset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227144), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Feedback() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(39550), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Feedback1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227171), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Feedback2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227190), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Feedback3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227209), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formAnnotate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227228), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formCalculate_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227253), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formClustering_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227290), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formClusteringParameters_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227329), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formColocalizeAnnotation_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227388), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formColocalizeRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227447), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formCooccurrence_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227500), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formError() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227543), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formError1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227562), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formExportDataset_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227583), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formExtractRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227628), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formGateRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227675), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formGeneOverlap_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227716), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formGlobalCorr_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227757), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formMatchRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227796), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formNormalize_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227839), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formOverlapRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227876), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formPairRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227923), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formPatternSeek_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(227964), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formPeakfind() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228005), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formPhantom_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228030), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formQuantifyRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228063), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formRandomize_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228112), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formScoreRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228149), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formSortRegions_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228192), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formTransformDset_copy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228233), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property formTransformRset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228278), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property freeze() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228313), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property frozen() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228326), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property frozen1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228339), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property frozen2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228354), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property gate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228369), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GateFromScatter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228378), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228409), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted_morewhiteGlow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228438), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted_whiteGlow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228495), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted_whiteGlow_mouseover() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228544), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted_whiteGlow1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228613), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228664), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GettingStarted2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228695), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property GlowingStar() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228726), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Graph() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(31224), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Graph1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228749), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property heatmap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228762), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property heatmap_s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228777), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property heatmapCluster_g() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228796), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property heatmapCluster_s() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228829), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Help() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228862), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property HintOptions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228871), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property HintOptions_glowing() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228894), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property HintOptions_glowing1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228933), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property HintOptions1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228974), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property inverse2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(228999), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property fenmetor() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229016), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property fenmetor1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229025), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Zenviren() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229036), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Zenviren1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229049), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property velvovan() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229064), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property velvovan1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229073), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property velvovan2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229084), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property velvovan21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229095), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property velvovan22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229108), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Zenvobex() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229121), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ZenvobexWelririx2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229132), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property LinkedIn() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229157), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property LinkedIn1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229174), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property belvitra() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229193), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property marble_shiny_background() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229202), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Mars_Tellatra() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229249), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property MatchCtrl() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229270), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Memory_Low() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229289), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Memory_OK() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229310), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Memusage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229329), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property move() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229346), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Navigation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(164691), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Navigation2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229355), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229378), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229387), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229396), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229405), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229414), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new6() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229423), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new7() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229432), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property new8() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229441), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property NoDocking_SMALL() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229450), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Note() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(31152), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property npg2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229481), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property npg21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229490), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Offline() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229501), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Online() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229516), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Options() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(162061), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Options1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229529), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property OrganizeDset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229546), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property OrganizeDset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229571), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property originalSize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229598), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property outdated() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229623), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property outdated1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229640), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property outdated2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229659), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property panel_Description() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229678), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property panel_Description_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229713), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property panel_Navigation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229752), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property panel_Squeaks() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229785), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ParameterHeatmap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229812), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ParameterHeatmap1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229845), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property PeakFind() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229880), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property PieChart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229897), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property PieChart1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229914), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusP() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229933), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusP1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229944), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusP2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229957), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusPg() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229970), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusPg1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229983), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusPg2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(229998), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property plusPy() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230013), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pointer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230026), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pointer2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230041), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pointer3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230058), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property pointer4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230075), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Project() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230092), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Project1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230107), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property QuantAndGate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230124), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Quantify() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(142386), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property QuantifyAndScore() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230149), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property QuantifyAtTSS() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230182), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property QuantifyFromGenes() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230209), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RatioHeatmap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230244), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RatioHeatmap1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230269), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property red_close() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230296), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property red_pointer_down() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230315), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property red_pointer_left() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230348), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property red_pointer_right() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230381), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property red_pointer_up() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230416), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RedArrow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230445), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230462), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RenameDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230477), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RenameRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230504), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property resize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230531), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Rset_d() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230544), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Rset_d2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230557), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Rset_i() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230572), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Rset_i1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230585), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Rset_i2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230600), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RsetDecr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230615), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property RunningTasks() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230632), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property SaveReport() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230657), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Session() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230678), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Settings() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(146584), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showControls() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230693), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showControls2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230718), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showHint() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230745), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showHint_transparent() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230762), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showHint_transparent_whiteglow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230803), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showHintClose_transparent_whiteglow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230864), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property showHintClose_transparent_whiteglow_mouseOver() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(230935), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Jaltavan() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231026), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smallbulb() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231039), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property smallbulb1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231058), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Squeak() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231079), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Star() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231092), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property startTutorial() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231101), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property startTutorial1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231128), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property startTutorial2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231157), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property TransformDset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231186), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property TransformRset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231213), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Tutorial() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(159553), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Tutorial1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231240), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property twitter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231259), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property twitter_ds() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231274), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property twitter1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231295), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property TwoGenes() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231312), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property TwoGenes1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231329), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewAll() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231348), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewAsThreads2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231363), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewBookmarked() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231392), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewBookmarked1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231421), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewBookmarkedChecked() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231452), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewBookmarkedChecked1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231495), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewCurrentThread() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231540), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewNotAsThreads() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231575), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewThreads() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231608), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property viewYour() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231631), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Vimeo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231648), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Vimeo1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231659), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property White_broad_arrow_down() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231672), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property White_broad_arrow_left() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231717), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property White_broad_arrow_right() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231762), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property White_broad_arrow_up() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231809), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property white_shiny_background() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231850), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Wizard() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(159832), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Wizard1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231895), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property wizardAverage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231910), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property wizardGraph() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231937), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property wizardHeatmap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231960), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property wizardHistogram() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(231987), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property wizardScatter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232018), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property wizardTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232045), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property www() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232068), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property www_ds() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232075), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property www1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232088), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property www2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232097), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAlignBottom() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232106), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAlignLeft() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232133), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAlignRight() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232156), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAlignTop() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232181), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAnnotate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232202), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAnnotation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232223), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSAverageTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232248), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSBarPlot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232277), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSBoxPlot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232296), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSCalculate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232315), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSClustering() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232338), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSClusteringParameters() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232363), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSColocalizeAnnotation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232408), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSColocalizeRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232453), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSCooccurrence() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232492), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSCPUusage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232521), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232542), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDataset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232561), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDeleteAnnotation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232582), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDeleteDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232619), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDeleteDataset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232650), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDeleteRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232683), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDeleteRegions1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232714), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDeleteSession() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232747), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDensityPlot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232778), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDistributeHorizontal() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232805), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDistributeVertical() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232850), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSdown() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232891), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSdown1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232904), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSdown2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232919), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDownload() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232934), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDownload1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232955), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDsetDecr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232978), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDsetIncr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(232999), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDuplicate() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233020), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDuplicate1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233043), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSDuplicate2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233068), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSExportAll() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233093), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSExportDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233116), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSExportDataset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233147), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSExportRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233180), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSExportSession() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233211), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSExtractRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233242), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSFreezeAll() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233275), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSGateRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233298), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSGeneOverlap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233325), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSGenes() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233352), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSGlobalCorr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233367), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSHistogram() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233392), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSImportDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233415), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSImportDataset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233446), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSImportRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233479), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSImportRegions1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233510), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSIndiviTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233543), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLinePlot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233570), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLineTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233591), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLoadAnnotation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233614), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLoadDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233647), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLoadDataset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233674), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLoadRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233703), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLoadRegions1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233730), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSLoadSession() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233759), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSMatchRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233786), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSNormalize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233815), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSNormalizedSortedTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233838), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSObsExp() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233885), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSOverlapRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233902), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSOverlayTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233935), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSPairRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233964), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSParameterHeatmap() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(233991), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSParameterPlot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234028), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSPatternSeek() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234059), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSPeakfind() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234086), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSPhantom() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234107), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSPieChart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234126), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSQuantifyRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234147), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRandomize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234182), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRatioIndiviTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234205), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRedraw() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234242), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRedraw1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234259), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234278), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRenameAnnotation() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234297), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRenameDataset() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234334), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRenameDataset1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234365), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRenameRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234398), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRenameRegions1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234429), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRset_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234462), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRsetIncr() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234477), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSRunningTasks() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234498), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSSaveReport() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234527), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSSaveReport1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234552), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSScoreRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234579), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSSettings() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234608), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSSnapshot() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234629), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSSortedTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234650), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSSortRegions() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234677), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234704), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSTrash() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234719), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234734), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSup1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234743), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSup2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234754), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSXSdown() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234765), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSXSup() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234782), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSXYPseudoColorScatter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234795), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property XSXYScatter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234840), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property youtube() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234863), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zoomTrack() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234878), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property zoomTrack1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(234897), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Zscatter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(ResourceLoader.GetString(176959), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module
