''' <summary>
''' Requests the popup page from a local server, naming a component and its parameter in the query
''' string, and checks the returned HTML.
''' </summary>
<TestClass>
Public Class Pruebas
    Private Function f_pedir(ByVal p_str As String) As String
        ' The argument follows c= unencoded, so callers append &p= themselves.
        Return New Net.WebClient().DownloadString("http://127.0.0.1:8080/popup.aspx?c=" & p_str)
    End Function

    <TestMethod>
    Public Sub s_unificarEquipos()
        Dim str = f_pedir("unificarEquipos&p=2")
        Assert.Contains("value=""1"">Bomba", str)
        Assert.DoesNotContain("Motor", str)
        ' An empty p must produce an error response, which WebClient raises as WebException.
        Assert.ThrowsExactly(Of Net.WebException)(Sub() f_pedir("unificarEquipos&p="))
    End Sub

    <TestMethod>
    Public Sub s_registrarParametros()
        Dim str = f_pedir("registrarParametros&p=7|3")
        Assert.Contains("Presion", str)
        Assert.DoesNotContain("Caudal", str)
        str = f_pedir("registrarParametros&p=7")
        Assert.Contains("Caudal", str)
        Assert.DoesNotContain("Vibracion", str)
    End Sub
End Class
