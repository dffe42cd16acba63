Option Strict On
Option Explicit On

Namespace CoursE
Partial Public Class TimePicker1
End Class
End Namespace
