<%-- Stand-in for LANVITOR's structure web service: see WSStructure.vb. --%>
<%@ WebService Class="Stubs.WSStructure" %>
