Partial Public Class controles_equ_pop_unificarEquipos

    '''<summary>
    '''Control uni_unificar.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents uni_unificar As Global.samm_controles.controles_general_unificar
End Class
