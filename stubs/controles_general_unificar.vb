' Stand-in for the samm_controles unify control: shows the id it is bound to.
Namespace Global.samm_controles
    Public Class controles_general_unificar
        Inherits System.Web.UI.WebControls.Label

        Public a_int_idOrigen As Integer

        Public Sub s_enlazar()
            Text = a_int_idOrigen
        End Sub
    End Class
End Namespace
