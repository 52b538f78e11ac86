''' <summary>
''' Holds search options as plain fields: match flags, two- or three-way mode, genome, three geneset
''' names, output path and jagged gene-set arrays.
''' </summary>
Class SearchSettings
    Friend HasNames As Boolean, HasAccessions As Boolean
    Friend IsTwoWay As Boolean, IsThreeWay As Boolean
    Friend UseExpected As Boolean
    Friend GeneSets As String()()
    Friend Genome As String
    Friend Geneset1 As String, Geneset2 As String, Geneset3 As String
    Friend OutputPath As String
    Sub New()

    End Sub
End Class
