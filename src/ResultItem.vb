''' <summary>
''' Pairs an index with a RegionSetForm record; both start unset.
''' </summary>
Class ResultItem
    Friend Index As Integer, Record As RegionSetForm
    Sub New()

    End Sub
End Class
