''' <summary>
''' The creature last picked in LiteDex, for the evolution window's title.
''' </summary>
Module SearchTrans
    Public pkmnName As String
    Public pkmnIndex As String
End Module
