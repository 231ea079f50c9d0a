<%@ WebService Language="VB" Class="WayBills.Service" %>
