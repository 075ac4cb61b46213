<%@ Page Language="C#" AutoEventWireup="false" Inherits="www.Picture" %>
