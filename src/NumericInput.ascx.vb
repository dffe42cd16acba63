' Code-behind for an MVC view user control; its Load handler does nothing.
Namespace CoursE
Public Class NumericInput
    Inherits System.Web.Mvc.ViewUserControl

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
End Namespace
