<%-- Replacement for the outside SiteUpdateService (SWS); its class is stubs/src/SWS/SiteUpdateService.vb. --%>
<%@ WebService Language="VB" Class="SWSStub.SiteUpdateService" %>
