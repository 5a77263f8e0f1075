<%-- Stand-in for the web shop service page DALLELIOWebShop.asmx; its class is precompiled into bin/WebShop.exe. --%>
<%@ WebService Class="WebShop.DALLELIOWebShop, WebShop" %>
