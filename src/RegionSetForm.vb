Imports System.Drawing.Color
Partial Friend Class RegionSetForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Both stay Nothing until assigned.
    ''' </summary>
    Friend RsetValue, GsetValue As Object
    ''' <summary>
    ''' All start at 0, so an unset index reads as the first list entry.
    ''' </summary>
    Friend RsetPosIndex, GsetPosIndex, ModeIndex, RsetIndex, GsetIndex As Integer
    ''' <summary>
    ''' Both texts default to the same resource text.
    ''' </summary>
    Friend RsetText As String = ResourceLoader.GetString(7581)
    Friend GsetText As String = ResourceLoader.GetString(7581)


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Load, AddressOf RegionSetForm_Load
        AddHandler CancelButton.Click, AddressOf CancelButton_Click
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler ShowHintButton.Click, AddressOf ShowHintButton_Click
    End Sub


End Class
