<%@ Control Inherits="samm_controles.controles_general_unificar" %><asp:DropDownList ID="ddl_destino" runat="server" DataTextField="nombre" DataValueField="id"/>
