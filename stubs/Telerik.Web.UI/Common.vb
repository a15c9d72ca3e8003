' Stand-in for Telerik UI for ASP.NET AJAX (Telerik.Web.UI): a small working replacement with only the
' members that the page calls or sets. Not the vendor's code.
Namespace Telerik.Web.UI

    Public Enum RenderMode
        Auto
        Classic
        Lightweight
        Mobile
    End Enum

    ''' <summary>Base of the data-bound controls: only the skin name is kept.</summary>
    Public Class RadDataBoundControl
        Inherits WebControl

        Public Property Skin As String

        ''' <summary>Registers, once a page, the client helpers that the controls' markup calls.</summary>
        Protected Sub RegisterClientHelpers()
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadDataBoundControl), "telerik", ClientHelpers, True)
        End Sub

        Friend Shared Function JsString(text As String) As String
            Return "'" & If(text, "").Replace("\", "\\").Replace("'", "\'").Replace(vbCr, "\r").Replace(vbLf, "\n") & "'"
        End Function

        ' $find returns the client objects that the controls register (through Sys.Application where the script manager
        ' loaded it); the client events call the page's handlers by name.
        Friend Const ClientHelpers As String =
            "window.__telerik = window.__telerik || {};" & vbCrLf &
            "if (!window.$find) { window.$find = function (id) { return window.__telerik[id] || null; }; }" & vbCrLf &
            "function telerikRegister(id, component) {" & vbCrLf &
            "  component.get_id = function () { return id; }; window.__telerik[id] = component;" & vbCrLf &
            "  if (window.Sys && Sys.Application) { Sys.Application.addComponent(component); }" & vbCrLf &
            "}" & vbCrLf &
            "function telerikSelectTab(stripId, index, multiPageId) {" & vbCrLf &
            "  document.getElementById(stripId + '_state').value = index;" & vbCrLf &
            "  var links = document.getElementById(stripId).getElementsByTagName('a');" & vbCrLf &
            "  for (var i = 0; i < links.length; i++) { links[i].className = links[i].getAttribute('data-index') == index ? 'rtsLink rtsSelected' : 'rtsLink'; }" & vbCrLf &
            "  var mp = document.getElementById(multiPageId);" & vbCrLf &
            "  if (mp) {" & vbCrLf &
            "    for (var c = mp.firstChild, n = 0; c; c = c.nextSibling) { if ((' ' + c.className + ' ').indexOf(' rmpView ') >= 0) { c.style.display = n == index ? 'block' : 'none'; n++; } } }" & vbCrLf &
            "  return false;" & vbCrLf &
            "}" & vbCrLf &
            "function telerikCall(handler, sender, args) { if (handler && window[handler]) { window[handler](sender, args); } }" & vbCrLf &
            "function telerikUploadChanged(input, selected, uploaded) {" & vbCrLf &
            "  var name = input.value.replace(/^.*[\\\/]/, '');" & vbCrLf &
            "  var args = { get_fileName: function () { return name; }, set_cancel: function () { } };" & vbCrLf &
            "  telerikCall(selected, input, args); if (input.value) { telerikCall(uploaded, input, args); }" & vbCrLf &
            "}" & vbCrLf
    End Class

    ''' <summary>A data-bound control with items: only CausesValidation is kept.</summary>
    Public Class ControlItemContainer
        Inherits RadDataBoundControl

        Public Property CausesValidation As Boolean = True
    End Class

End Namespace
