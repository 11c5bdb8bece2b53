<%@ Control Inherits="controles_ort_ort_variables" %><asp:GridView ID="gv_variables" runat="server"/>
