<%@ Page AutoEventWireup="false" Inherits="vbUnitTestSample.WebForm1" %>
