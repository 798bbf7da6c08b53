<%-- Replacement for the site's file image handler (sfImg); its class is stubs/src/sfPMS/sfImg.vb. --%>
<%@ WebHandler Language="VB" Class="sfPMS.sfImg" %>
