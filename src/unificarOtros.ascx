<%@ Control Inherits="samm_componentes.controles_cat_pop_unificarOtros" %>
<%@ Register TagPrefix="samm" Namespace="samm_controles" Assembly="sammcomponentes" %>
<samm:controles_general_unificar ID="uni_unificar" runat="server" />
