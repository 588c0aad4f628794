' Parses the parameter string as an integer, sets it as uni_unificar's a_int_idOrigen, then calls
' s_enlazar.
Partial Class controles_cat_pop_unificarOtros
    Inherits Componente

    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)
        ' Integer.Parse throws on empty, non-numeric or out-of-range text, so s_enlazar is then
        ' skipped.
        uni_unificar.a_int_idOrigen = Integer.Parse(p_str)
        uni_unificar.s_enlazar()
    End Sub
End Class
