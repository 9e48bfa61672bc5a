Module Funcao
    ''' <summary>
    ''' Replaces every "\bin", case-sensitively. A path without one is returned unchanged.
    ''' </summary>
    Public Function getCaminhoFlash(ByVal caminho As String) As String
        Return caminho.Replace("\bin", "\Flash")
    End Function
End Module
