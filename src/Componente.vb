Public Class Componente
    Inherits UserControl
    ''' <summary>Recibe el parámetro que le pasa la ventana emergente</summary>
    Public Overridable Sub s_establecerParametro(ByVal p_str As String)
    End Sub
End Class
