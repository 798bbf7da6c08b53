<%@ WebService Language="VB" Class="sfPMS.sfData" %>
