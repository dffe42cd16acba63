' Class with only an empty constructor, no members and no base class.
Namespace CoursE
Public Class SystemModel

    Public Sub New()

    End Sub

End Class
End Namespace
