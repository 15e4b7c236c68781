<%-- Stand-in for BS's structure web service: see WSStructure.vb. --%>
<%@ WebService Class="Stubs.WSStructureBS" %>
