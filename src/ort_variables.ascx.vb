Namespace Global
Public Class controles_ort_ort_variables
    Inherits UserControl
    Protected gv_variables As WebControls.GridView
    ''' <summary>Muestra las variables de la orden, solo las del parámetro si no es 0</summary>
    Public Sub s_inicializar(ByVal p_int As Integer, ByVal p_intOrden As Integer, ByVal p_intParametro As Integer)
        gv_variables.DataSource = From v In XElement.Load(MapPath("~/App_Data/datos.xml")).<variable>
            Where v.@orden = p_intOrden And (p_intParametro = 0 Or v.@parametro = p_intParametro) Select v.@nombre
        DataBind()
    End Sub
End Class
End Namespace
