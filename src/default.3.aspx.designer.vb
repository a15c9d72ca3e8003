Option Strict On
Option Explicit On


Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page


End Class
