<%@ Control Inherits="samm_componentes.controles_equ_pop_unificarEquipos" %>
<%@ Register TagPrefix="general" TagName="unificar" Src="unificar.ascx" %>
<general:unificar ID="uni_unificar" runat="server"/>
