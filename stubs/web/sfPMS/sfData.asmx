<%-- Replacement for the site's web data portal (sfData); its class is stubs/src/sfPMS/sfData.vb. --%>
<%@ WebService Language="VB" Class="sfPMS.sfData" %>
