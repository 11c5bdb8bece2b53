Namespace Global.samm_controles
Public Class controles_general_unificar
    Inherits UserControl
    Protected ddl_destino As WebControls.DropDownList
    Public Property a_int_idOrigen As Integer
    ''' <summary>Enlaza el combo del equipo destino con todos los equipos menos el origen</summary>
    Public Sub s_enlazar()
        ddl_destino.DataSource = From e In XElement.Load(MapPath("~/App_Data/datos.xml")).<equipo>
            Where e.@id <> a_int_idOrigen Select nombre = e.@nombre, id = e.@id
        DataBind()
    End Sub
End Class
End Namespace
