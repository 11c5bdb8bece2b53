<%@ Control Inherits="samm_componentes.controles_equ_pop_registrarParametros" %>
<%@ Register TagPrefix="ort" TagName="variables" Src="ort_variables.ascx" %>
<ort:variables ID="ort_variables1" runat="server"/>
