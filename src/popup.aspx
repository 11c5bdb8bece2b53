<%@ Page Inherits="samm_componentes.popup" %><form runat="server"/>
