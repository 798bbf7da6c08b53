<%@ WebHandler Language="VB" Class="sfPMS.sfImg" %>
