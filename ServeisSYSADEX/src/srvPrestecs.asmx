<%@ WebService Language="VB" CodeBehind="srvPrestecs.asmx.vb" Class="ServeisSYSADEX.srvPrestecs" %>
