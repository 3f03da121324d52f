<%@ WebService Language="VB" CodeBehind="srvPersones.asmx.vb" Class="ServeisSYSADEX.srvPersones" %>
