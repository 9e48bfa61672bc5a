Module Funcao
    ''' <summary>
    ''' Replaces the last whole "\bin" folder with "\Flash", case-sensitively. A path without one is returned unchanged.
    ''' </summary>
    Public Function getCaminhoFlash(ByVal caminho As String) As String
        Dim i As Integer = (caminho & "\").LastIndexOf("\bin\", StringComparison.Ordinal)
        If i < 0 Then Return caminho
        Return caminho.Remove(i, 4).Insert(i, "\Flash")
    End Function
End Module
