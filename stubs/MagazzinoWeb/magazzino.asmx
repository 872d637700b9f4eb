<%@ WebService Language="VB" Class="MagazzinoWeb.Magazzino" %>
