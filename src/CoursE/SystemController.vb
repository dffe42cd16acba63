Imports System.Web.Mvc

Namespace CoursE.CoursE
''' <summary>
''' Serves the system pages. Each GET action renders the view matching its name with no model or
''' view data, and IndexParameter has a view of its own.
''' </summary>
Public Class SystemController
    Inherits System.Web.Mvc.Controller

    Function Index() As ActionResult
        Return View()
    End Function

    Function IndexParameter() As ActionResult
        Return View()
    End Function

    Function Details(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    Function Create() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' The posted collection is not read. The action redirects to Index, and the Catch re-renders
    ''' the current view only if building that redirect throws.
    ''' </summary>
    <HttpPost()> _
    Function Create(ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    Function Edit(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    <HttpPost()> _
    Function Edit(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function

    Function Delete(ByVal id As Integer) As ActionResult
        Return View()
    End Function

    <HttpPost()> _
    Function Delete(ByVal id As Integer, ByVal collection As FormCollection) As ActionResult
        Try
            Return RedirectToAction("Index")
        Catch
            Return View()
        End Try
    End Function
End Class
End Namespace
