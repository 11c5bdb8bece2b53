' Parses the component parameter into an order id and an optional parameter id, then passes both
' to ort_variables1 for initialization.
Partial Class controles_equ_pop_registrarParametros
    Inherits samm_componentes.Componente
    ''' <summary>
    ''' Sobrecarga el método estableer parametro para este componente 
    ''' </summary>
    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)

        Dim idOrden As Integer = 0
        Dim idParametro As Integer = 0

        ' For example, "5|7" gives order 5 and parameter 7, while a bare "5" gives order 5 and
        ' parameter 0.
        If p_str.Contains("|") Then
            idOrden = CInt(p_str.Split("|"c)(0))
            idParametro = CInt(p_str.Split("|"c)(1))
        Else
            idParametro = 0
            idOrden = CInt(p_str)
        End If

        Me.ort_variables1.s_inicializar(-1, idOrden, idParametro)
    End Sub
End Class
