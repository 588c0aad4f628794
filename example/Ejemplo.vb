Imports System.Web

' Uses the control as a page does, in an ASP.NET application on src/.
Public Class Ejemplo
    Inherits MarshalByRefObject

    Shared Sub Main(ByVal args As String())
        Console.Write(Html(args(0)))
    End Sub

    Public Shared Function Html(ByVal p_str As String) As String
        ' Hosts an ASP.NET application rooted at ./src in a new application domain, and Mostrar
        ' runs there through a MarshalByRefObject proxy.
        Return CType(Hosting.ApplicationHost.CreateApplicationHost(GetType(Ejemplo), "/", IO.Path.GetFullPath("src")), Ejemplo).Mostrar(p_str)
    End Function

    Public Function Mostrar(ByVal p_str As String) As String
        Dim salida As New IO.StringWriter
        ' LoadControl needs a current HttpContext, and this dummy request sends its output into
        ' salida.
        HttpContext.Current = New HttpContext(New Hosting.SimpleWorkerRequest("", "", salida))
        ' The .ascx must derive from samm_componentes.Componente, or the cast fails.
        Dim control = CType(New UI.Page().LoadControl("~/unificarOtros.ascx"), samm_componentes.Componente)
        control.s_establecerParametro(p_str)
        control.RenderControl(New UI.HtmlTextWriter(salida))
        Return salida.ToString()
    End Function
End Class
