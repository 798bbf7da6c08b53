<%-- Replacement for the site's update service (sfUpdateService); its class is stubs/src/sfPMS/sfUpdateService.vb. --%>
<%@ WebService Language="VB" Class="sfPMS.sfUpdateService" %>
