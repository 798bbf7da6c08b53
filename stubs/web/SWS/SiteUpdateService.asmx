<%@ WebService Language="VB" Class="SWSStub.SiteUpdateService" %>
