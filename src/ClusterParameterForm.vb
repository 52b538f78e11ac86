Partial Friend Class ClusterParameterForm

    ''' <summary>
    ''' Both stay Nothing until assigned.
    ''' </summary>
    Friend SelectedValue As Object
    Friend DefaultValue As Object
    Friend ParamK As Integer
    Friend ParamIterations As Integer
    Friend ParamSize As Integer
    Friend ParamCount As Integer

    ''' <summary>
    ''' This array stays Nothing, not empty, until assigned; indexing it before then throws.
    ''' </summary>
    Friend ParamFlags() As Boolean
    Friend LogEnabled As Boolean
    Friend SelectEnabled As Boolean
    Friend PlotsEnabled As Boolean

    Friend SelectedParameter As String
    Friend SelectedRset As String

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ClusterParameterForm_Load
    End Sub

End Class
