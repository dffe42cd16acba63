' Fills form controls in views. A value posted in the request takes precedence; otherwise the
' value comes from a DataRow stored in ViewData under "row" followed by the controller name. Text
' controls receive an HTML-encoded string. Checkbox controls receive a checked attribute or an
' empty string.
Imports CoursE
Namespace CoursE
Public Class ViewControlHelper

    Public Class ViewControlRequest

        Private Request As Web.HttpRequest
        Private ViewData As Web.Mvc.ViewDataDictionary

        ''' <summary>
        ''' CtrlType 1 is text and 2 is a checkbox; any other type returns "".
        ''' </summary>
        Public Function ParseDrToControl(ByVal ControllerName As String, ByVal CtrlName As String, Optional ByVal CtrlType As Integer = 1) As String


            If Not IsNothing(Request.Params(CtrlName)) Then

                Select Case CtrlType

                    Case 1 'txt
                        Return Web.HttpUtility.HtmlEncode(Request.Params(CtrlName))
                    Case 2
                        ' A browser posts "on" for a checked checkbox that has no value attribute.
                        ' Otherwise the code falls through to the ViewData row.
                        If Request.Params(CtrlName).Contains("on") Then
                            Return " checked=""checked"" "
                        End If
                End Select

            End If

            If Not IsNothing(ViewData("row" & ControllerName)) Then

                Select Case CtrlType

                    Case 1 'txt
                        Return Web.HttpUtility.HtmlEncode(CType(ViewData("row" & ControllerName), DataRow)(CtrlName).ToString())
                    Case 2
                        ' CBool throws if the column holds DBNull or text that cannot be read as a
                        ' Boolean.
                        If CBool(CType(ViewData("row" & ControllerName), DataRow)(CtrlName)) Then
                            Return " checked=""checked"" "
                        End If
                End Select

            End If

            Return ("")
        End Function

        Public Sub New(ByRef Req As Web.HttpRequest, ByRef VD As Web.Mvc.ViewDataDictionary)
            Request = Req
            ViewData = VD
        End Sub
    End Class

End Class
End Namespace
