Partial Friend Class DatasetBrowserForm
    Private Canvas As ChartCanvas

    Public Sub New()
        InitializeComponent()
        ' The handlers are attached after InitializeComponent because the control fields are
        ' Nothing until it has run.
        AddHandler Load, AddressOf DatasetBrowserForm_Load
        AddHandler MouseWheel, AddressOf DatasetBrowserForm_MouseWheel
        AddHandler TxtInclude.TextChanged, AddressOf TxtInclude_TextChanged
        ' MouseDown, MouseClick and MouseMove share one handler, so it has to tell the event kinds
        ' apart itself.
        AddHandler PbxDatasets.MouseDown, AddressOf PbxDatasets_Mouse
        AddHandler PbxDatasets.MouseClick, AddressOf PbxDatasets_Mouse
        AddHandler PbxDatasets.MouseMove, AddressOf PbxDatasets_Mouse
        AddHandler HScrollBar1.ValueChanged, AddressOf HScrollBar1_ValueChanged
        AddHandler VScrollBar1.ValueChanged, AddressOf VScrollBar1_ValueChanged
        AddHandler TxtExclude.TextChanged, AddressOf TxtExclude_TextChanged
    End Sub
End Class
