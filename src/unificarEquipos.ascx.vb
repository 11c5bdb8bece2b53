Partial Class controles_equ_pop_unificarEquipos
    Inherits samm_componentes.Componente
    ''' <summary>
    ''' Sobrecarga el método establecerParametro, establece el id del equipo origen y enlaza el combo del equipo destino
    ''' </summary>
    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)

        ' Integer.Parse throws on empty or non-numeric input, so s_enlazar is never reached then.
        Me.uni_unificar.a_int_idOrigen = Integer.Parse(p_str)
        Me.uni_unificar.s_enlazar()
    End Sub
End Class
