''' <summary>
''' Checks that Html("42") renders span uni_unificar holding 42 and that Html("") throws
''' FormatException, then prints the tallies and returns the failure count as the exit code.
''' </summary>
Module Pruebas
    Function Main() As Integer
        Dim resultados = {ejemplo.Ejemplo.Html("42").Contains("<span id=""uni_unificar"">42</span>"), False}
        Try
            ejemplo.Ejemplo.Html("")
        Catch ex As FormatException
            resultados(1) = True
        End Try
        Dim fallidas = resultados.Count(Function(r) Not r)
        Console.WriteLine($"{resultados.Length - fallidas} passed, {fallidas} failed")
        Return fallidas
    End Function
End Module
