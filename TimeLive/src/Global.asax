<%@ Application Language="C#" Inherits="TimeLive.Global" %>
