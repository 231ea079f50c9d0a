<%-- Stand-in for the revenue service's waybill SOAP service: see Service.vb. --%>
<%@ WebService Language="VB" Class="WayBills.Service" %>
