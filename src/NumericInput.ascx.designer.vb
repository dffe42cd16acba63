Option Strict On
Option Explicit On

Namespace CoursE
Partial Public Class NumericInput
End Class
End Namespace
