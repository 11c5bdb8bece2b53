Public Class popup
    Inherits Page
    ''' <summary>Carga el componente c y le pasa el parámetro p</summary>
    Private Sub s_cargar() Handles Me.Load
        Dim componente As Componente = LoadControl(Request("c") & ".ascx")
        Form.Controls.Add(componente)
        componente.s_establecerParametro(Request("p"))
    End Sub
End Class
