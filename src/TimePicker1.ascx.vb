' View user control that stores a time as text. Setting Value splits the text on a colon and fills
' the read-only Hour and Minute properties, which the view can read back.
Namespace CoursE
Public Class TimePicker1
    Inherits System.Web.Mvc.ViewUserControl

    Private _Value As String
    Private _Name As String
    Private _Hour As Integer
    Private _Minute As Integer

    Public Property Value As String
        Get
            Return _Value
        End Get
        Set(ByVal value As String)
            
            ' An empty string resets the time to 0:0 and stores "0:0"; setting Nothing throws when
            ' Length is read.
            If value.Length > 0 Then

                Dim array() As String = value.Split(":")
                ' "9:30" gives Hour 9 and Minute 30; "9" gives Minute 0. A non-numeric part fails
                ' in the implicit conversion to Integer.
                _Hour = array(0)

                If array.Length > 1 Then
                    _Minute = array(1)
                Else
                    _Minute = 0

                End If
                
            Else

                _Hour = 0
                _Minute = 0
                value = "0:0"

            End If

            _Value = value

        End Set
    End Property

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public ReadOnly Property Hour As Integer
        Get
            Return _Hour
        End Get
    End Property

    Public ReadOnly Property Minute As Integer
        Get
            Return _Minute
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
End Namespace
