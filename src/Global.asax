<%@ Application Inherits="vbUnitTestSample.Global" %>
