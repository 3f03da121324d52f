<%@ WebService Language="VB" CodeBehind="srvLlibres.asmx.vb" Class="ServeisSYSADEX.srvLlibres" %>
