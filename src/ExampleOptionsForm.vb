' Keeps the options form's state in Friend fields that other code reads and writes directly; the
' constructor only builds the designer controls through InitializeComponent.
Imports System.Drawing.Drawing2D
Imports System.Threading
Partial Friend Class ExampleOptionsForm

    Friend IsReady As Boolean
    Friend IsBusy As Boolean
    Friend SelectedFlags() As Boolean
    Friend ShowHints As Boolean
    Friend IsExampleMode As Boolean
    Friend IsUpdating As Boolean
    ''' <summary>
    ''' VB bounds are upper indexes, so this holds eight flags, 0 to 7, as many as ExampleItems;
    ''' RegionFlags holds two.
    ''' </summary>
    Friend ExampleFlags(7) As Boolean
    Friend RegionFlags(1) As Boolean
    Friend HasChanged As Boolean

    Friend StartIndex As Integer
    Friend EndIndex As Integer
    Friend StartMode As Integer
    Friend EndMode As Integer
    Friend MinSize As Integer
    Friend MaxSize As Integer
    Friend NormalizeTo As Integer
    Friend YScale As Integer
    Friend ExampleIndex As Integer
    Friend Example1Index As Integer
    Friend Example2Index As Integer

    Friend CurrentExampleName As String
    Friend ExampleItems(7) As PlotSession
    Friend CurrentExample As PlotCanvas

    Friend WithEvents ExampleTimer As New System.Windows.Forms.Timer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
