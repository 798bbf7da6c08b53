<%@ WebService Language="VB" Class="sfPMS.sfUpdateService" %>
